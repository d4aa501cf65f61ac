''' <summary>
''' Btn_Si ends the whole application through Application.Exit, while Btn_No closes only this form.
''' </summary>
Public Class Form_Salir

    Private Sub Btn_Si_Click(sender As Object, e As EventArgs) Handles Btn_Si.Click
        Application.Exit()

    End Sub

    Private Sub Btn_No_Click(sender As Object, e As EventArgs) Handles Btn_No.Click
        Me.Close()
    End Sub

End Class
