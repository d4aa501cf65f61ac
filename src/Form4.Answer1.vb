' Handles a click on the first answer button. It shows that answer and its points on Form1, adds
' the points to the shared pot in Box_Head, and may pay the pot to the left or right side. State
' is split between My.Settings (Turno, Robo, Puntos_Asignados, Total_Head, Total_Left,
' Total_Right) and which green light on Form1 is visible. The light swap runs before the pay-out
' checks, so the side that gets paid is the one lit after any swap. Option Compare Text makes
' every string comparison here case-insensitive, including the match of the question label against
' the stored questions.
Option Compare Text

Partial Public Class Form4
    Inherits Form

    Private Sub Btn_Answer1_Click(sender As Object, e As EventArgs) Handles Btn_Answer1.Click
        Timer_Resize1.Start()
        ' When Turno is 2 and at least one of the other four answer buttons is already disabled,
        ' the green light moves to the other side. Both branches play the same sound. If neither
        ' light is visible, nothing changes.
        If My.Settings.Turno = 2 And Form1.Foco_Verde_Derecha.Visible = True _
           And (Not Btn_Answer2.Enabled _
         Or Not Btn_Answer3.Enabled _
         Or Not Btn_Answer4.Enabled _
         Or Not Btn_Answer5.Enabled) Then
            Form1.Foco_Verde_Derecha.Visible = False
            ' The light is swapped on Form1 directly and is not stored in settings. The checks
            ' below read it back from these controls.
            Form1.Foco_Verde_Izquierda.Visible = True
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)

        ElseIf My.Settings.Turno = 2 And Form1.Foco_Verde_Izquierda.Visible = True _
           And (Not Btn_Answer2.Enabled _
         Or Not Btn_Answer3.Enabled _
         Or Not Btn_Answer4.Enabled _
         Or Not Btn_Answer5.Enabled) Then
            Form1.Foco_Verde_Derecha.Visible = True
            Form1.Foco_Verde_Izquierda.Visible = False
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)
        End If

        ' Disabling the button means this answer can't be shown and scored a second time by
        ' another click.
        Btn_Answer1.Enabled = False

        ' Only the first question whose text matches the label counts. If two settings hold the
        ' same text, the lower-numbered one wins. If none match, nothing is shown and no points
        ' are added, but the light swap above and the turn and pay-out logic below still run.
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta1_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta1_Rta1_Ptos
            ' Val reads the leading number in each string and gives 0 for text with none, so a
            ' blank pot counts as 0. For example, a pot of "25" plus a points setting of "30"
            ' gives Suma 55. That is saved as Total_Head and written back to Box_Head as "55".
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta1_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta2_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta2_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta2_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta3_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta3_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta3_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta4_Rta1
            ' Unlike the other branches, this one writes the point value to Box_Opc1_Value only
            ' after the pot has been updated.
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta4_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta4_Rta1_Ptos
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta5_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta5_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta5_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta6_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta6_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta6_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta7_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta7_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta7_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta8_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta8_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta8_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta9_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta9_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta9_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta10_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta10_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta10_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta11_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta11_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta11_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta12_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta12_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta12_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta13_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta13_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta13_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta14_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta14_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta14_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta15_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta15_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta15_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta16_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta16_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta16_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta17_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta17_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta17_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta18_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta18_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta18_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta19_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta19_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta19_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            Form1.Box_Opc1.Text = My.Settings.Pregunta20_Rta1
            Form1.Box_Opc1_Value.Text = My.Settings.Pregunta20_Rta1_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta20_Rta1_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head

        End If


        ' In steal mode, once points have already been given out this round, the pot is cleared
        ' on the board and in the settings. The pay-out checks below then see zero.
        If My.Settings.Puntos_Asignados > 0 And My.Settings.Robo = 2 Then
            ' Clearing the board text matters because the pay-out checks below read Box_Head, not
            ' the setting. The zeroed Total_Head is saved by the Save after Turno is incremented.
            Form1.Box_Head.Text = "0"
            My.Settings.Total_Head = 0

            My.Computer.Audio.Play(My.Resources.respuesta_wawawa, AudioPlayMode.Background)

        Else
            ' The side buttons are re-enabled only on this path. Each pay-out block below turns
            ' them off again when it awards the pot.
            Btn_Left.Enabled = True
            Btn_Right.Enabled = True

            My.Computer.Audio.Play(My.Resources.respuesta1, AudioPlayMode.Background)
        End If

        ' Turno goes up by one on every click and is saved together with any pot change made
        ' above. The swap at the top compares against this value.
        My.Settings.Turno = My.Settings.Turno + 1
        My.Settings.Save()

        ' In steal mode with the left light on, the whole pot moves into Total_Left and the pot is
        ' zeroed. Puntos_Asignados then goes up, so a later steal-mode click clears the pot
        ' instead of paying it. Exit Sub keeps the checks after this one from paying the same pot
        ' again.
        If (My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True) And Val(Form1.Box_Head.Text <> 0) Then

            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' Each step is saved at once, so settings hold the latest team total before the pot is
            ' cleared.
            My.Settings.Total_Left = My.Settings.Total_Left + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()

            Exit Sub
        End If


        ' This is the right-side match of the left steal pay-out. It also zeroes the pot, counts
        ' the assignment and leaves early.
        If (My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True) And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
            Exit Sub
        End If


        ' In normal mode the pot is paid only once every option box on Form1 no longer holds its
        ' own number ("1" in Box_Opc1 through "5" in Box_Opc5). With Option Compare Text these
        ' checks ignore case. This block pays the right side when its light is on.
        If (My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Derecha.Visible = True _
     And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' Raising Puntos_Asignados here also makes any later steal-mode click clear the pot
            ' instead of paying it.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
            Exit Sub
        End If

        ' This is the same normal-mode pay-out for the left side. It is the last check, so it has
        ' no Exit Sub, and the left and right lights can't both trigger a payment because the
        ' earlier block exits first.
        If (My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Izquierda.Visible = True _
         And Val(Form1.Box_Head.Text <> 0) Then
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
            Timer_Completado.Start()
        End If

    End Sub

End Class
