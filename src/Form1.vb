''' <summary>
''' Runs a draggable scoreboard window whose load step hides the option rows, resets the turn and
''' total counters in My.Settings, and fills the title and team names from those settings. Team
''' names and both score boxes are mirrored onto Form3, and the scores are copied again whenever
''' either box changes. The plus button opens Form4, whose three timers these tick handlers chain
''' into a sound sequence. MouseDown, MouseMove and MouseUp share ex, ey and Arrastre to move the
''' window.
''' </summary>
Public Class Form1

    Dim ex, ey As Integer
    Dim Arrastre As Boolean
    Dim tempo As String
    Dim Suma As Integer
    Public Shared Property ColoredListBox As Object

    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' The grab point is kept in client coordinates so MouseMove can hold the cursor at the
        ' same spot on the form.
        ex = e.X
        ey = e.Y
        Arrastre = True
    End Sub

    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        Arrastre = False
    End Sub

    Private Sub Text_Total_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The covers start at full height and the option boxes and their values collapse to zero,
        ' so every answer begins hidden.
        Tapa1.Height = 59
        Tapa2.Height = 59
        Tapa3.Height = 59
        Tapa4.Height = 59
        Tapa5.Height = 59
        Box_Opc1.Height = 0
        Box_Opc1_Value.Height = 0
        Box_Opc2.Height = 0
        Box_Opc2_Value.Height = 0
        Box_Opc3.Height = 0
        Box_Opc3_Value.Height = 0
        Box_Opc4.Height = 0
        Box_Opc4_Value.Height = 0
        Box_Opc5.Height = 0
        Box_Opc5_Value.Height = 0
        ' Form3 is seeded here as well as in the TextChanged handlers, because the boxes may
        ' already hold text before either event fires.
        Form3.Box_Puntaje_Rojo.Text = Box_Left.Text
        Form3.Box_Puntaje_Azul.Text = Box_Right.Text
        My.Settings.Robo = 1
        My.Settings.Turno = 1
        My.Settings.Iniciar = 0
        My.Settings.Save()
        ' Settings are read back after the first Save, so the title and names come from the
        ' persisted values.
        Label_Title.Text = My.Settings.Title
        Label_Equipo1_Name.Text = My.Settings.Equipo1_Name
        Label_Equipo2_Name.Text = My.Settings.Equipo2_Name
        Form3.Label_EquipoRojo.Text = Label_Equipo1_Name.Text
        Form3.Label_EquipoAzul.Text = Label_Equipo2_Name.Text
        My.Settings.Total_Head = 0
        My.Settings.Total_Left = 0
        My.Settings.Total_Right = 0
        My.Settings.Save()

    End Sub

    Private Sub Box_Left_TextChanged(sender As Object, e As EventArgs) Handles Box_Left.TextChanged
        ' Both scores are copied, whichever box changed, so Form3 always shows the current pair.
        Form3.Box_Puntaje_Rojo.Text = Box_Left.Text
        Form3.Box_Puntaje_Azul.Text = Box_Right.Text

    End Sub

    Private Sub Box_Right_TextChanged(sender As Object, e As EventArgs) Handles Box_Right.TextChanged
        Form3.Box_Puntaje_Rojo.Text = Box_Left.Text
        Form3.Box_Puntaje_Azul.Text = Box_Right.Text

    End Sub

    ' Mono stacks a control that is shown again above all its siblings, which hid the totals behind
    ' the green lights; the totals are put back in front.
    Private Sub Foco_Verde_VisibleChanged(sender As Object, e As EventArgs) Handles Foco_Verde_Izquierda.VisibleChanged, Foco_Verde_Derecha.VisibleChanged
        Box_Left.BringToFront()
        Box_Right.BringToFront()
    End Sub

    ' The same stacking hid the win cover and the strike marks behind the revealed answers.
    Private Sub Tapa_Win_VisibleChanged(sender As Object, e As EventArgs) Handles Tapa_Win.VisibleChanged, Img_Tache1.VisibleChanged, Img_Tache2.VisibleChanged, Img_Tache3.VisibleChanged
        ' Visible is read late-bound through Object, and the control is raised only when it
        ' becomes visible, not when it hides.
        If sender.Visible Then sender.BringToFront()
    End Sub

#Region "Timers_Win"
    ''' <summary>
    ''' Last link of the chain: it plays the closing sound and stops all three Form4 timers.
    ''' </summary>
    Private Sub Timer_Termina_Tick(sender As Object, e As EventArgs)
        My.Computer.Audio.Play(My.Resources.termina, AudioPlayMode.Background)
        Form4.Timer_Campana.Stop()
        Form4.Timer_Completado.Stop()
        Form4.Timer_Termina.Stop()
    End Sub

    ''' <summary>
    ''' Start of the chain: the answer sound plays, then Campana is started.
    ''' </summary>
    Private Sub Timer_Completado_Tick(sender As Object, e As EventArgs)
        My.Computer.Audio.Play(My.Resources.respuesta, AudioPlayMode.Background)
        Form4.Timer_Campana.Start()
    End Sub

    Private Sub Timer_Campana_Tick(sender As Object, e As EventArgs)
        ' Campana stops itself after one tick and hands off to Termina, so the bell sounds once.
        My.Computer.Audio.Play(My.Resources.campana2_ronda, AudioPlayMode.Background)
        Form4.Timer_Termina.Start()
        Form4.Timer_Campana.Stop()
    End Sub

    Private Sub Error3_Campana_Tick(sender As Object, e As EventArgs)
        My.Computer.Audio.Play(My.Resources.campana_ronda, AudioPlayMode.Background)
    End Sub
#End Region

    Private Sub Btn_Plus_Click(sender As Object, e As EventArgs) Handles Btn_Plus.Click

        Form4.Show()

    End Sub


    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If Arrastre = True Then
            ' PointToScreen adds the client origin back. For a form at 480 with the mouse at 500
            ' and ex = 10, the point is 10, the form moves to 490, and the cursor keeps its grab
            ' offset when the client area starts at the form's corner.
            Me.Location = Me.PointToScreen(New Point(MousePosition.X - Me.Location.X - ex, MousePosition.Y - Me.Location.Y - ey))
        End If
    End Sub
End Class
