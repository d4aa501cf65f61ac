' Advances the quiz board to the next question when Form4's forward button is clicked, first
' resetting state on Form1 and in My.Settings and then swapping the question text. The handler
' stops timers, covers the answers again, collapses Form1's option boxes, resets the turn and head
' settings and starts Timer_Rondas. It then finds which PreguntaN setting the current
' Label_Pregunta text equals and loads PreguntaN+1. Option Compare Text makes those string tests
' case-insensitive, so a label that differs from a setting only in letter case still matches.
' Form4 and Form1 share state through Form1's controls and through My.Settings, some of which is
' saved to disk here.
Option Compare Text

Partial Public Class Form4
    Inherits Form

    ''' <summary>
    ''' Every reset before the ElseIf chain runs on each click, even when the label matches none of
    ''' the nineteen tested questions; only the question text, option texts, Btn_Back, Btn_Forward
    ''' and the sound depend on which question is showing.
    ''' </summary>
    Private Sub Btn_Forward_Click(sender As Object, e As EventArgs) Handles Btn_Forward.Click



        ' Timer_Win_Off is stopped here and this handler never restarts it, so it stays off after
        ' the move to the next question.
        Timer_Win_Off.Stop()
        'Oculta las respuestas anteriores
        Form1.Tapa1.Height = 59
        Form1.Tapa2.Height = 59
        Form1.Tapa3.Height = 59
        Form1.Tapa4.Height = 59
        Form1.Tapa5.Height = 59


        ' Each option box and its value box are collapsed to height 0; the branches below refill
        ' their text while they stay collapsed.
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

        ' This test runs before the two lights are re-enabled below, so it reads their state from
        ' before this click: if both were already enabled, Btn_Error1 is switched off, otherwise
        ' Btn_Error1 keeps whatever state it had.
        If Light_Left.Enabled = True And Light_Right.Enabled = True Then
            Btn_Error1.Enabled = False
        End If

        ' Robo and Turno both go back to 1 and Save writes them to the settings store, so this
        ' reset outlasts a restart of the program.
        My.Settings.Robo = 1
        My.Settings.Turno = 1
        My.Settings.Save()

        ' Neither timer is restarted anywhere in this handler.
        Timer_Error_Stop.Stop()
        Timer_Campana.Stop()

        ' Both green lights are hidden; the answer-button test further down reads these same two
        ' Visible flags.
        Form1.Foco_Verde_Izquierda.Visible = False
        Form1.Foco_Verde_Derecha.Visible = False

        ' Both lights are enabled regardless of their earlier state.
        Light_Left.Enabled = True
        Light_Right.Enabled = True

        ' Total_Head is zeroed and saved first and then copied into Box_Head, so the stored and
        ' displayed head values agree.
        My.Settings.Total_Head = 0
        My.Settings.Save()

        'La cabeza vale 0
        Form1.Box_Head.Text = My.Settings.Total_Head

        ' Box_Head was just filled from a Total_Head of 0, so its text is "0", this test holds and
        ' both Btn_Right and Btn_Left end up disabled.
        If Form1.Box_Head.Text = "0" Then

            Btn_Right.Enabled = False
            Btn_Left.Enabled = False

        End If

        ' Timer_Rondas is started on every forward click, after the head value, lights and side
        ' buttons have been reset.
        Timer_Rondas.Start()


        ' Both green lights were hidden above, so at this point the test is False and the Else
        ' branch disables all five answer buttons; the True branch would enable them only if a
        ' light were visible when the test runs.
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

        ' Box_Head gets 0 again; assigning the number to Text stores the string "0".
        Form1.Box_Head.Text = 0
        ' Puntos_Asignados is reset after the last Save call in this handler, so this change, like
        ' each Total_Errores reset below, is not written to the settings store by this handler.
        My.Settings.Puntos_Asignados = 0

        ' The ElseIf chain tests Pregunta1 through Pregunta19 in order and only the first setting
        ' equal to the label runs, moving the label exactly one question forward. Example: with
        ' the label showing Pregunta3's text, the third test matches and Pregunta4 is loaded. If
        ' two settings hold the same text, the earlier one always matches first, so the question
        ' after the later one is never reached this way. If the label matches none, no branch runs
        ' and the question text stays as it is.
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Label_Pregunta.Text = My.Settings.Pregunta2
            ' Each branch restores the option labels to "1" through "5" and empties the five value
            ' boxes, so the next question starts with numbered, blank slots.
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

            ' Only leaving the first question turns Btn_Back on; no other branch changes it.
            Btn_Back.Enabled = True
            ' Total_Errores restarts at 0 in every branch, so the error count covers one question
            ' at a time.
            My.Settings.Total_Errores = 0
            ' Questions 2 to 5 each get their own ronda sound; Background mode returns at once, so
            ' the form keeps responding while the sound plays.
            My.Computer.Audio.Play(My.Resources.ronda2, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then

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
            My.Computer.Audio.Play(My.Resources.ronda3, AudioPlayMode.Background)
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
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
            My.Computer.Audio.Play(My.Resources.ronda4, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then

            ' Moving to question 5 plays ronda5, the last of the per-round sounds.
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

            My.Computer.Audio.Play(My.Resources.ronda5, AudioPlayMode.Background)
            'RONDA 6
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then

            ' From question 6 onward, every branch that plays a sound uses the same presentacion
            ' resource.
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then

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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then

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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            ' Same reset pattern as the other branches, moving from question 8 to question 9.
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then

            'RONDA 10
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

            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            'RONDA 11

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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            'RONDA 12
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

            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            ' Moving from question 12 to 13 follows the same pattern: reset options, clear values,
            ' zero errors, play presentacion.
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

            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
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

            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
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
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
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
            My.Settings.Total_Errores = 0
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)

        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            ' Moving from question 19 to 20 is the only branch that plays no sound.
            Label_Pregunta.Text = My.Settings.Pregunta20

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

            ' Disabling Btn_Forward ends forward clicks at question 20; the chain has no
            ' Pregunta20 test, so such a click would match no branch.
            Btn_Forward.Enabled = False

        End If


    End Sub
End Class
