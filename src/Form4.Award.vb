' Awards the points pending in Form1's head box to the right or left total, depending on which
' button is clicked. Each handler adds the points, clears the head pool and counts one award,
' saving settings after each step and showing the totals on Form1.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Btn_Right_Click(sender As Object, e As EventArgs) Handles Btn_Right.Click
        Timer_Campana.Start()
        Form1.Foco_Verde_Derecha.Visible = True
        Form1.Foco_Verde_Izquierda.Visible = False
        ' Both buttons are disabled so a second click cannot award the same points again.
        Btn_Right.Enabled = False
        Btn_Left.Enabled = False

        ' Val takes the leading number of the text, so "15" added to a total of 40 gives 55, while
        ' blank text adds 0.
        My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
        My.Settings.Save()
        Form1.Box_Right.Text = My.Settings.Total_Right

        ' The pool is cleared only after it has been added; clearing it first would add 0.
        My.Settings.Total_Head = 0
        My.Settings.Save()
        Form1.Box_Head.Text = My.Settings.Total_Head

        My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Mirrors the right handler, with the left indicator and total.
    ''' </summary>
    Private Sub Btn_Left_Click(sender As Object, e As EventArgs) Handles Btn_Left.Click
        Timer_Campana.Start()
        Form1.Foco_Verde_Derecha.Visible = False
        Form1.Foco_Verde_Izquierda.Visible = True
        Btn_Right.Enabled = False
        Btn_Left.Enabled = False

        My.Settings.Total_Left = My.Settings.Total_Left + Val(Form1.Box_Head.Text)
        My.Settings.Save()
        Form1.Box_Left.Text = My.Settings.Total_Left

        My.Settings.Total_Head = 0
        My.Settings.Save()
        Form1.Box_Head.Text = My.Settings.Total_Head

        My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
        My.Settings.Save()
    End Sub
End Class
