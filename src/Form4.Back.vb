' Steps the quiz display back by one question: the Back button handler finds which of the stored
' question texts Label_Pregunta currently shows and replaces it with the one before it. Before
' that step it resets round state that is shared through Form1's default instance (cover heights,
' collapsed option boxes, hidden green lamps, head total) and through My.Settings (Robo, Turno,
' Total_Head). It also stops the win, error and bell timers, restarts Timer_Rondas and plays the
' presentation sound. Option Compare Text makes every string comparison here case-insensitive, so
' matching the question text ignores letter case.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Back click and writes straight into Form1's controls. The step back at the end
    ''' only happens when Label_Pregunta holds exactly one of the saved texts Pregunta2 through
    ''' Pregunta20.
    ''' </summary>
    Private Sub Btn_Back_Click(sender As Object, e As EventArgs) Handles Btn_Back.Click
        ' The win timer is stopped before the board is reset, so none of its ticks run while the
        ' previous question is being restored.
        Timer_Win_Off.Stop()
        ' Each of the five Tapa covers is set back to 59 pixels tall. Each option box and its
        ' value box is collapsed to height 0, so the earlier question starts with all five answers
        ' collapsed again.
        Form1.Tapa1.Height = 59
        Form1.Tapa2.Height = 59
        Form1.Tapa3.Height = 59
        Form1.Tapa4.Height = 59
        Form1.Tapa5.Height = 59
        Form1.Box_Opc1.Height = 0
        Form1.Box_Opc1_Value.Height = 0
        Form1.Box_Opc2.Height = 0
        Form1.Box_Opc2_Value.Height = 0
        Form1.Box_Opc3.Height = 0
        Form1.Box_Opc3_Value.Height = 0
        Form1.Box_Opc4.Height = 0
        Form1.Box_Opc4_Value.Height = 0
        Form1.Box_Opc5.Height = 0
        Form1.Box_Opc5_Value.Height = 0
        ' Btn_Error1 is disabled only when both light buttons are already enabled; otherwise it
        ' keeps its current state. The two lights are re-enabled a few lines below whatever they
        ' were here.
        If Light_Left.Enabled = True And Light_Right.Enabled = True Then
            Btn_Error1.Enabled = False
        End If
        ' Robo and Turno go back to 1 and are written to disk right away, before the timers are
        ' stopped.
        My.Settings.Robo = 1
        My.Settings.Turno = 1
        My.Settings.Save()
        Timer_Error_Stop.Stop()
        Timer_Campana.Stop()
        ' Total_Head is zeroed and saved on its own. The value is then copied into Box_Head below,
        ' so the box shows "0".
        My.Settings.Total_Head = 0
        My.Settings.Save()
        ' Both green lamps are hidden here, and that decides the outcome of the answer-button
        ' check further down.
        Form1.Foco_Verde_Izquierda.Visible = False
        Form1.Foco_Verde_Derecha.Visible = False
        Light_Left.Enabled = True
        Light_Right.Enabled = True
        Form1.Box_Head.Text = My.Settings.Total_Head
        ' Box_Head was just filled from a zeroed Total_Head, so this test always passes. Btn_Right
        ' and Btn_Left are still re-enabled unconditionally after the answer-button block, so
        ' their final state is enabled.
        If Form1.Box_Head.Text = "0" Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
        Else

        End If
        ' Both lamps were hidden above, so this takes the Else branch and all five answer buttons
        ' end up disabled.
        If Form1.Foco_Verde_Izquierda.Visible = True Or Form1.Foco_Verde_Derecha.Visible = True Then
            Btn_Answer1.Enabled = True
            Btn_Answer2.Enabled = True
            Btn_Answer3.Enabled = True
            Btn_Answer4.Enabled = True
            Btn_Answer5.Enabled = True
        Else
            Btn_Answer1.Enabled = False
            Btn_Answer2.Enabled = False
            Btn_Answer3.Enabled = False
            Btn_Answer4.Enabled = False
            Btn_Answer5.Enabled = False
        End If
        ' These two lines override the disabling done by the Box_Head check above.
        Btn_Right.Enabled = True
        Btn_Left.Enabled = True
        ' Timer_Rondas is the only timer this handler starts, after stopping the others.
        ' Background play returns at once, so the rest of the handler runs while the sound is
        ' playing.
        Timer_Rondas.Start()
        My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)
        ' The integer 0 is converted to the text "0", the same value Box_Head already holds.
        Form1.Box_Head.Text = 0
        ' Puntos_Asignados here, and Total_Errores in each branch below, are changed after the
        ' last Save call, so this handler does not write them to disk itself.
        My.Settings.Puntos_Asignados = 0
        ' Compares the label with each saved text in order and shows the one before the match. The
        ' first match wins, so if two saved questions share a text, the earlier branch is used. If
        ' no branch matches, for example while Pregunta1 is shown, the label and the boxes keep
        ' their values. Example: a label showing Pregunta7's text becomes Pregunta6 and its value
        ' boxes are emptied.
        If Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Label_Pregunta.Text = My.Settings.Pregunta1
            ' Every branch rewrites the option labels to the digits 1 to 5.
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            ' Only this branch puts 0 into the value boxes, which then display "0". Every later
            ' branch sets them to empty text instead.
            Form1.Box_Opc1_Value.Text = 0
            Form1.Box_Opc2_Value.Text = 0
            Form1.Box_Opc3_Value.Text = 0
            Form1.Box_Opc4_Value.Text = 0
            Form1.Box_Opc5_Value.Text = 0
            ' Back is disabled on reaching the first question, so it cannot step below Pregunta1.
            Btn_Back.Enabled = False
            ' Every branch zeroes the error count for the question that is now shown.
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            ' From this branch to the last one, each case differs only in which saved text it
            ' matches and which text it shows.
            Label_Pregunta.Text = My.Settings.Pregunta2
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            ' The value boxes are emptied here rather than zeroed.
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Label_Pregunta.Text = My.Settings.Pregunta3
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Label_Pregunta.Text = My.Settings.Pregunta4
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Label_Pregunta.Text = My.Settings.Pregunta5
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Label_Pregunta.Text = My.Settings.Pregunta6
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Label_Pregunta.Text = My.Settings.Pregunta7
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Label_Pregunta.Text = My.Settings.Pregunta8
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Label_Pregunta.Text = My.Settings.Pregunta9
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Label_Pregunta.Text = My.Settings.Pregunta10
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Label_Pregunta.Text = My.Settings.Pregunta11
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Label_Pregunta.Text = My.Settings.Pregunta12
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Label_Pregunta.Text = My.Settings.Pregunta13
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Label_Pregunta.Text = My.Settings.Pregunta14
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Label_Pregunta.Text = My.Settings.Pregunta15
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Label_Pregunta.Text = My.Settings.Pregunta16
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Label_Pregunta.Text = My.Settings.Pregunta17
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Label_Pregunta.Text = My.Settings.Pregunta18
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            My.Settings.Total_Errores = 0
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            ' Pregunta20 is the highest text checked, so a label showing it steps back to
            ' Pregunta19.
            Label_Pregunta.Text = My.Settings.Pregunta19
            Form1.Box_Opc1.Text = "1"
            Form1.Box_Opc2.Text = "2"
            Form1.Box_Opc3.Text = "3"
            Form1.Box_Opc4.Text = "4"
            Form1.Box_Opc5.Text = "5"
            Form1.Box_Opc1_Value.Text = ""
            Form1.Box_Opc2_Value.Text = ""
            Form1.Box_Opc3_Value.Text = ""
            Form1.Box_Opc4_Value.Text = ""
            Form1.Box_Opc5_Value.Text = ""
            ' Leaving the last question re-enables Btn_Forward. No other branch touches this
            ' button.
            Btn_Forward.Enabled = True
            My.Settings.Total_Errores = 0
        End If
    End Sub
End Class
