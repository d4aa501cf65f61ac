' Scores the reveal of the fourth answer on the board when its button is clicked. The handler may
' pass Form1's green turn light to the other side. It then finds which of twenty stored questions
' is showing, copies that question's fourth answer and points to Form1, and adds the points to the
' pot held in Box_Head and Total_Head. Finally it reads the Robo, Puntos_Asignados and Turno
' settings to decide whether the pot is wiped or credited to the side whose light is lit, and
' persists the changes with My.Settings.Save. Option Compare Text makes every string equality here
' case-insensitive, including the question match.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order of steps matters. The light swap reads Turno before it is incremented further
    ''' down, and the award checks read Box_Head after this answer's points have been added or
    ''' cleared.
    ''' </summary>
    Private Sub Btn_Answer4_Click(sender As Object, e As EventArgs) Handles Btn_Answer4.Click
        ' Timer_Resize4 is only started here; whatever it does happens on its ticks after this
        ' handler returns.
        Timer_Resize4.Start()
        'Cambio de turno
        If My.Settings.Turno = 2 And Form1.Foco_Verde_Derecha.Visible = True And Btn_Answer5.Enabled = False Then
            ' The turn passes from the right side to the left. This happens only when Turno is 2
            ' on entry and Btn_Answer5 is already disabled; otherwise the lit side stays as it is
            ' and no triangle sound plays.
            Form1.Foco_Verde_Derecha.Visible = False
            Form1.Foco_Verde_Izquierda.Visible = True
            ' Background mode returns at once, so the handler keeps running while the sound plays.
            My.Computer.Audio.Play(My.Resources.triangulo,
    AudioPlayMode.Background)
        ElseIf My.Settings.Turno = 2 And Form1.Foco_Verde_Izquierda.Visible = True And Btn_Answer5.Enabled = False Then
            ' Mirror case: the left light was lit, so the turn passes to the right. Because the
            ' first test runs first, if both lights were visible only the first swap would happen.
            Form1.Foco_Verde_Derecha.Visible = True
            Form1.Foco_Verde_Izquierda.Visible = False
            My.Computer.Audio.Play(My.Resources.triangulo,
AudioPlayMode.Background)
        End If
        ' Disabling the button before scoring keeps a second click from adding this answer's
        ' points to the pot again.
        Btn_Answer4.Enabled = False
        ' Label_Pregunta is compared with Pregunta1 through Pregunta20 in order, and the first
        ' match wins. If two settings hold the same text, the lower number is used. If none
        ' matches, the board and pot are left unchanged and the rest of the handler runs on the
        ' current pot.
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta1_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta1_Rta4_Ptos
            ' Val reads the leading number of a string, so an empty or non-numeric text counts as
            ' 0. Example: Box_Head "30" and Pregunta1_Rta4_Ptos "25" give Suma 55.
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta1_Rta4_Ptos)
            ' The new pot is written to Total_Head and saved before Box_Head is refreshed from it.
            ' The same steps repeat in every branch below, using that question's keys.
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta2_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta2_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta2_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta3_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta3_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta3_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta4_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta4_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta4_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta5_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta5_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta5_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta6_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta6_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta6_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta7_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta7_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta7_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta8_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta8_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta8_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta9_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta9_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta9_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta10_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta10_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta10_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta11_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta11_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta11_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta12_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta12_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta12_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta13_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta13_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta13_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta14_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta14_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta14_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta15_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta15_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta15_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta16_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta16_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta16_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta17_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta17_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta17_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta18_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta18_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta18_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta19_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta19_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta19_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            Form1.Box_Opc4.Text = My.Settings.Pregunta20_Rta4
            Form1.Box_Opc4_Value.Text = My.Settings.Pregunta20_Rta4_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta20_Rta4_Ptos)
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        End If
        ' Puntos Asignados: bandera; se inicio un robo, no funciono y se hacen las respuestas de cada jugador 
        If My.Settings.Puntos_Asignados > 0 And My.Settings.Robo = 2 Then
            ' The pot display and the Total_Head setting are cleared here. Both conditions must
            ' hold: at least one pot already awarded and Robo equal to 2.
            Form1.Box_Head.Text = "0"
            ' Total_Head is not saved here; the Save that follows the Turno increment below
            ' persists this zero.
            My.Settings.Total_Head = 0
            My.Computer.Audio.Play(My.Resources.respuesta_wawawa,
    AudioPlayMode.Background)
        Else
            ' Both side buttons are enabled again and the normal answer sound plays. The award
            ' branches below may disable them again within the same click.
            Btn_Left.Enabled = True
            Btn_Right.Enabled = True

            My.Computer.Audio.Play(My.Resources.respuesta,
AudioPlayMode.Background)
        End If

        ' Turno goes up by one on each click of this button, after the swap above has read it. So
        ' the swap can only happen when Turno was 2 on entry.
        My.Settings.Turno = My.Settings.Turno + 1
        My.Settings.Save()


        'Robo fallido: condiciones que decretan el final o no de una jugada
        'El previo Box_Head.text = 0 es una condición para sumar las respuestas falladas
        If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible And Val(Form1.Box_Head.Text <> 0) Then
            ' With Robo 2 and the left light lit, the pot is credited to the left side. The side
            ' buttons are disabled first so no side can be chosen while the pot is being moved.
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False

            ' Example: Total_Left 100 and Box_Head "55" give Total_Left 155. Box_Left then shows
            ' that total, and the pot returns to 0 in both Total_Head and Box_Head.
            My.Settings.Total_Left = My.Settings.Total_Left + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            My.Settings.Total_Head = 0
            My.Settings.Save()

            Form1.Box_Head.Text = My.Settings.Total_Head
            ' Puntos_Asignados counts the pots credited. Once it is above 0, a later answer with
            ' Robo 2 takes the reset branch above instead of re-enabling the side buttons.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            ' Timer_Completado is started only in the four branches that credit a pot.
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible And Val(Form1.Box_Head.Text <> 0) Then
            ' These are the same steps as the left branch, but for the right side when its light
            ' is lit.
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

        ElseIf My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> ("1") And Form1.Box_Opc2.Text <> ("2") And Form1.Box_Opc3.Text <> ("3") And Form1.Box_Opc4.Text <> ("4") And Form1.Box_Opc5.Text <> ("5") And
              Form1.Foco_Verde_Derecha.Visible And Val(Form1.Box_Head.Text <> 0) Then


            ' With Robo 1, the pot is credited only once each of the five option boxes no longer
            ' holds its own number, "1" to "5". This branch takes the right side when its light is
            ' lit.
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False


            ' The update order matches the Robo 2 branches: add to the total, save, refresh the
            ' side box, then reset the pot and increment Puntos_Asignados.
            My.Settings.Total_Right = My.Settings.Total_Right + Val(Form1.Box_Head.Text)
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()

            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()

        ElseIf My.Settings.Robo = 1 And Form1.Box_Opc1.Text <> ("1") And Form1.Box_Opc2.Text <> ("2") And Form1.Box_Opc3.Text <> ("3") And Form1.Box_Opc4.Text <> ("4") And Form1.Box_Opc5.Text <> ("5") And
              Form1.Foco_Verde_Izquierda.Visible And Val(Form1.Box_Head.Text <> 0) Then

            ' This is the left-side counterpart of the Robo 1 branch; it is tested only if the
            ' right-light branch did not match.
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
            ' If none of the four branches matched, the pot stays in Box_Head and Total_Head for
            ' later answers to add to.
            Timer_Completado.Start()
        End If
    End Sub
End Class
