' Handles a click on the fifth answer button. It finds which of the twenty stored questions is on
' screen, copies that question's fifth answer and its points onto Form1, and adds the points to
' the running pot in Box_Head. It then applies the steal rules held in My.Settings.Robo and
' Puntos_Asignados and advances Turno. When the conditions hold, it moves the pot into the left or
' right side total and starts Timer_Completado. Form1's text boxes and My.Settings hold the same
' scores, and the settings are saved after each group of changes so both stay in step. Option
' Compare Text makes every string comparison here ignore case.
Option Compare Text
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking reveals the fifth answer once. The button is disabled at once so the same points
    ''' can't be added twice in a round, and nothing in this handler turns it back on.
    ''' </summary>
    Private Sub Btn_Answer5_Click(sender As Object, e As EventArgs) Handles Btn_Answer5.Click
        Timer_Resize5.Start()
        Btn_Answer5.Enabled = False
        'Agregar respuestas directo a form 1-opc 5
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            ' The label text is compared with each stored question in turn and the first match
            ' wins. If no stored question matches, Box_Opc5 and the pot keep their values, but the
            ' sound, turn and payout logic below still runs.
            Form1.Box_Opc5.Text = My.Settings.Pregunta1_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta1_Rta5_Ptos
            ' Val reads the leading number of each string and gives 0 for text that doesn't start
            ' with one, so an empty pot box counts as 0. Example: Box_Head "30" and
            ' Pregunta1_Rta5_Ptos "12" give Suma 42.
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta1_Rta5_Ptos)
            ' The sum is stored in Total_Head and saved before the box is refreshed from that
            ' setting, so the board shows the persisted value.
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            ' Same steps as the first branch, for question 2. Every branch below differs only in
            ' the question number, so a change to one must be repeated in all twenty.
            Form1.Box_Opc5.Text = My.Settings.Pregunta2_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta2_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta2_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta3_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta3_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta3_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta4_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta4_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta4_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta5_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta5_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta5_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta6_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta6_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta6_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta7_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta7_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta7_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta8_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta8_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta8_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta9_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta9_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta9_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta10_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta10_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta10_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta11_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta11_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta11_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta12_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta12_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta12_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta13_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta13_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta13_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta14_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta14_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta14_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta15_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta15_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta15_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta16_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta16_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta16_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta17_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta17_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta17_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta18_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta18_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta18_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Box_Opc5.Text = My.Settings.Pregunta19_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta19_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta19_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            ' Question 20 is the last one checked. A label that matches none of the twenty leaves
            ' Box_Opc5, its value box and the pot unchanged.
            Form1.Box_Opc5.Text = My.Settings.Pregunta20_Rta5
            Form1.Box_Opc5_Value.Text = My.Settings.Pregunta20_Rta5_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta20_Rta5_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        End If
        '-------------------------
        'Control del robo de puntos
        If My.Settings.Puntos_Asignados > 0 And My.Settings.Robo = 2 Then
            ' When points were already given out in mode 2, the board box and Total_Head are
            ' cleared. The Val(...) <> 0 checks below then fail, so the pot is not paid out again.
            Form1.Box_Head.Text = "0"
            ' Total_Head is zeroed only in memory here. It is persisted by the Save that follows
            ' the Turno increment.
            My.Settings.Total_Head = 0
            ' Background mode returns at once, so the handler goes on to the turn and payout steps
            ' while the sound plays.
            My.Computer.Audio.Play(My.Resources.respuesta_wawawa, Microsoft.VisualBasic.AudioPlayMode.Background)
        Else
            ' Both side buttons are enabled so a side can still be chosen. A payout branch below
            ' disables them again within the same click.
            Btn_Left.Enabled = True
            Btn_Right.Enabled = True

            My.Computer.Audio.Play(My.Resources.respuesta, Microsoft.VisualBasic.AudioPlayMode.Background)
        End If
        '--------------------------------------
        'Turnos, comparativa
        My.Settings.Turno = My.Settings.Turno + 1
        ' Turno grows by one on every click, whichever question matched and whichever branch
        ' applied.
        My.Settings.Save()
        ' In steal mode 2 the pot goes to the side whose green light is visible, and the left side
        ' is checked first. If both lights are visible, only the left side is paid. Example: pot
        ' 42, Total_Left 100 → Total_Left 142, pot 0, Puntos_Asignados from 0 to 1.
        If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text) <> 0 Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' The amount added is Val of the board box, so the side receives exactly the pot that
            ' is shown, including the points just added above.
            My.Settings.Total_Left = My.Settings.Total_Left + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' Once Puntos_Asignados is above 0, a later mode-2 answer clears the pot through the
            ' steal check above instead of paying it.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            ' Timer_Completado is started only after a payout, never on a click that leaves the
            ' pot in place.
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text) <> 0 Then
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
        ElseIf My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5" And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text) <> 0 Then
            ' Every payout branch takes the same steps in the same order: lock both side buttons,
            ' add the pot to the side total, show it, zero the pot, count the assignment and start
            ' the completion timer.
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
        ElseIf My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5" And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text) <> 0 Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' As in the other branches, each setting is saved right after it changes. A total
            ' written here is kept even if a later step in the handler fails.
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
