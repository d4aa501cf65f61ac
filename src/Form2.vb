''' <summary>
''' Settings window: title, team names and the 20 questions with their five answers and points.
''' What is typed is kept here per question number and written to My.Settings only on save.
''' </summary>
Public Class Form2

    Dim Numero As Integer = 1
    Dim Preguntas(20) As String
    Dim Rtas(20, 5) As String
    Dim Ptos(20, 5) As Integer

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Box_Title.Text = My.Settings.Title
        Box_Equipo1_Name.Text = My.Settings.Equipo1_Name
        Box_Equipo2_Name.Text = My.Settings.Equipo2_Name
        For n As Integer = 1 To 20
            Preguntas(n) = My.Settings("Pregunta" & n)
            For r As Integer = 1 To 5
                Rtas(n, r) = My.Settings("Pregunta" & n & "_Rta" & r)
                Ptos(n, r) = My.Settings("Pregunta" & n & "_Rta" & r & "_Ptos")
            Next
        Next
        Mostrar()
    End Sub

    ' Keeps what was typed for the question being left (the points go by their boxes' text, which
    ' Mono does not commit to Value until they lose focus), then shows the one chosen. The designer's
    ' Minimum of 1 changes the value before the boxes are on the form, which is skipped.
    Private Sub Box_Numero_ValueChanged(sender As Object, e As EventArgs) Handles Box_Numero.ValueChanged
        If Not IsHandleCreated Then Exit Sub
        Guardar_Pregunta()
        Numero = Box_Numero.Value
        Mostrar()
    End Sub

    Private Sub Mostrar()
        Box_Pregunta.Text = Preguntas(Numero)
        For r As Integer = 1 To 5
            Controls("Box_Rta" & r).Text = Rtas(Numero, r)
            Controls("Box_Rta" & r & "_Ptos").Text = Ptos(Numero, r)
        Next
    End Sub

    Private Sub Guardar_Pregunta()
        Preguntas(Numero) = Box_Pregunta.Text
        For r As Integer = 1 To 5
            Rtas(Numero, r) = Controls("Box_Rta" & r).Text
            Ptos(Numero, r) = Val(Controls("Box_Rta" & r & "_Ptos").Text)
        Next
    End Sub

    Private Sub Btn_Guardar_Click(sender As Object, e As EventArgs) Handles Btn_Guardar.Click
        Guardar_Pregunta()
        My.Settings.Title = Box_Title.Text
        My.Settings.Equipo1_Name = Box_Equipo1_Name.Text
        My.Settings.Equipo2_Name = Box_Equipo2_Name.Text
        For n As Integer = 1 To 20
            My.Settings("Pregunta" & n) = Preguntas(n)
            For r As Integer = 1 To 5
                My.Settings("Pregunta" & n & "_Rta" & r) = Rtas(n, r)
                My.Settings("Pregunta" & n & "_Rta" & r & "_Ptos") = Ptos(n, r)
            Next
        Next
        My.Settings.Save()
        ' The board reads these only when it loads, so they are put on its labels here.
        Form1.Label_Title.Text = My.Settings.Title
        Form1.Label_Equipo1_Name.Text = My.Settings.Equipo1_Name
        Form1.Label_Equipo2_Name.Text = My.Settings.Equipo2_Name
        Me.Close()
    End Sub

    ' The panel locked itself when it opened this window.
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form4.Enabled = True
    End Sub

End Class
