''' <summary>
''' Copies the saved team names and total scores from application settings into the form's labels
''' and boxes when it loads.
''' </summary>
Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Box_Puntaje_Rojo.Text = My.Settings.Total_Left
        Box_Puntaje_Azul.Text = My.Settings.Total_Right
        Label_EquipoRojo.Text = My.Settings.Equipo1_Name
        Label_EquipoAzul.Text = My.Settings.Equipo2_Name
    End Sub

End Class
