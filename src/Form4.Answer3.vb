' Handles a click on the third answer button by revealing that answer on Form1's board, adding its
' points to the pot and, when conditions are met, handing the pot to one side. The question in
' Label_Pregunta is compared with the twenty stored questions to choose which answer text and
' point value go into Form1's third option boxes. My.Settings holds the game state across clicks:
' Turno, Robo, Puntos_Asignados and the Total_* sums. Form1's boxes and green lights show that
' state, and the settings are saved with My.Settings.Save as the click proceeds. Option Compare
' Text makes every string equality in this file case-insensitive, including the question match.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Btn_Answer3_Click(sender As Object, e As EventArgs) Handles Btn_Answer3.Click
        ' Timer_Resize3 is started before any check, so it starts on every click, whether or not a
        ' question matches.
        Timer_Resize3.Start()
        ' When Turno is 2 and answer 4 or 5 has already been revealed (its button disabled), the
        ' lit green light moves to the other side. The second test is an ElseIf, so at most one
        ' swap happens per click. Turno is read here before it is incremented further down.
        If My.Settings.Turno = 2 And Form1.Foco_Verde_Derecha.Visible = True And (Btn_Answer4.Enabled = False Or Btn_Answer5.Enabled = False) Then
            Form1.Foco_Verde_Derecha.Visible = False
            Form1.Foco_Verde_Izquierda.Visible = True
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)
        ElseIf My.Settings.Turno = 2 And Form1.Foco_Verde_Izquierda.Visible = True And (Btn_Answer4.Enabled = False Or Btn_Answer5.Enabled = False) Then
            Form1.Foco_Verde_Derecha.Visible = True
            Form1.Foco_Verde_Izquierda.Visible = False
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)
        End If

        ' The button is disabled before scoring, so the same button cannot add this answer's
        ' points a second time.
        Btn_Answer3.Enabled = False
        ' Questions are tried in order from 1 to 20, and the first stored question equal to the
        ' label wins, so a duplicated question text always resolves to the lower number. If none
        ' match, no points are added, but the sound, turn and award logic below still run.
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta1_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta1_Rta3_Ptos
            ' Val reads the leading number of a string and gives 0 when there is none, so a blank
            ' pot counts as 0. Worked example: Box_Head "30" and Pregunta1_Rta3_Ptos "25" give
            ' Suma 55, which is stored in Total_Head and shown back in Box_Head.
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta1_Rta3_Ptos)
            ' The sum is written to settings and saved before being copied back to the box, so the
            ' box shows the persisted value.
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            ' Every remaining branch repeats the same steps for its own question number: show
            ' answer 3's text and points, add the points to the pot, then persist and redisplay
            ' the pot.
            Form1.Box_Opc3.Text = My.Settings.Pregunta2_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta2_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta2_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta3_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta3_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta3_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta4_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta4_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta4_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta5_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta5_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta5_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta6_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta6_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta6_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta7_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta7_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta7_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta8_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta8_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta8_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta9_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta9_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta9_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta10_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta10_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta10_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta11_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta11_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta11_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta12_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta12_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta12_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta13_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta13_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta13_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta14_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta14_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta14_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta15_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta15_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta15_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta16_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta16_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta16_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta17_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta17_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta17_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta18_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta18_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta18_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta19_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta19_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta19_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            Form1.Box_Opc3.Text = My.Settings.Pregunta20_Rta3
            Form1.Box_Opc3_Value.Text = My.Settings.Pregunta20_Rta3_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta20_Rta3_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        End If

        ' After points have been assigned in a steal round, the board pot is shown as 0 and the
        ' fail sound plays. The saved Total_Head is cleared with it.
        If My.Settings.Puntos_Asignados > 0 And My.Settings.Robo = 2 Then
            Form1.Box_Head.Text = "0"
            My.Settings.Total_Head = 0
            My.Computer.Audio.Play(My.Resources.respuesta_wawawa, AudioPlayMode.Background)
        Else
            ' Outside the case above, the left and right buttons are turned back on and the
            ' ordinary answer sound plays instead of the fail sound.
            Btn_Left.Enabled = True
            Btn_Right.Enabled = True
            My.Computer.Audio.Play(My.Resources.respuesta, AudioPlayMode.Background)
        End If

        ' Turno advances on every click, matched or not. This save also persists the Total_Head
        ' reset from the block above, which is not saved on its own.
        My.Settings.Turno = My.Settings.Turno + 1
        My.Settings.Save()

        ' In a steal round (Robo 2), the pot goes to whichever side's green light is lit. The
        ' steps are: disable both side buttons, add Box_Head to that side's total, zero the pot,
        ' count one more award in Puntos_Asignados and start Timer_Completado.
        If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' Worked example: Total_Left 100 and Box_Head "55" give Total_Left 155 and Box_Left
            ' "155". After that, Box_Head becomes "0" and Puntos_Asignados goes up by one.
            My.Settings.Total_Left = My.Settings.Total_Left + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            ' The pot box is cleared only after its value has been added to the side total,
            ' because the addition reads Box_Head.Text; clearing it first would add 0.
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' Once Puntos_Asignados is above zero, a later click in a Robo 2 round takes the fail
            ' branch above, which zeroes the pot instead of keeping it.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' Mirror of the left-side steal award, used when the right green light is the one lit.
            My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 1 And (Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' Same award sequence as the steal branches: add the pot to Total_Right, save, show it
            ' in Box_Right, then clear the pot.
            My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' The award count goes up here too, so the count covers normal and steal rounds alike.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 1 And (Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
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
            ' Timer_Completado is started only in the award branches; a click that awards nothing
            ' leaves it untouched.
            Timer_Completado.Start()
        End If
    End Sub
End Class
