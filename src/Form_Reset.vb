' Resets a question round from a yes/no confirmation dialog, with the No button only closing it.
' The Yes handler writes straight into the default instances of Form1 and Form4 and into the
' persisted My.Settings values, so the reset shows on those forms and survives a restart. It works
' in a fixed order: restore control sizes, zero the counters and save, hide the green lights, then
' derive the button states from what was just written, load question 1, and close. Option Compare
' Text makes every string = in this file ignore case, including the question-label checks and the
' comparison with "0".
Option Compare Text

Public Class Form_Reset
    ''' <summary>
    ''' Leaves every control and setting untouched and only closes this dialog.
    ''' </summary>
    Private Sub Btn_No_Click(sender As Object, e As EventArgs) Handles Btn_No.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the full reset. Later steps read controls and settings that earlier steps set, such as
    ''' the green lights, Total_Head and the question label, so moving a block changes which buttons
    ''' end enabled.
    ''' </summary>
    Private Sub Btn_Si_Click(sender As Object, e As EventArgs) Handles Btn_Si.Click
        ' The five Tapa controls go back to a height of 59, and each option box and its value box
        ' collapse to height 0, which hides their contents until other code resizes them.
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
        ' = binds tighter than And, so this reads Light_Left.Enabled And (Light_Right.Enabled =
        ' True), which with Booleans is true only when both lights are enabled.
        If Form4.Light_Left.Enabled And Form4.Light_Right.Enabled = True Then
            Form4.Btn_Error1.Enabled = False
        End If
        ' Robo and Turno restart at 1. Save writes these user settings to disk right away, before
        ' the rest of the reset runs.
        My.Settings.Robo = 1
        My.Settings.Turno = 1
        My.Settings.Save()
        ' Btn_Error1 is switched off here whatever the check above found. Its final state is set
        ' again further down from the light flags.
        Form4.Btn_Error1.Enabled = False
        ' Hiding both green lights on Form1 is what makes the Visible test below fall into its
        ' Else branch.
        Form1.Foco_Verde_Izquierda.Visible = False
        Form1.Foco_Verde_Derecha.Visible = False
        ' Both lights are enabled here, before the check below reads them.
        Form4.Light_Left.Enabled = True
        Form4.Light_Right.Enabled = True
        ' All three totals are zeroed in settings, and the two side boxes are set to match. The
        ' second Save below persists this group.
        My.Settings.Total_Head = 0
        My.Settings.Total_Left = 0
        My.Settings.Total_Right = 0
        ' With implicit conversion, the Integer 0 becomes the text "0" in the box, which matches
        ' the zeroed Total_Left and Total_Right.
        Form1.Box_Left.Text = 0
        Form1.Box_Right.Text = 0
        My.Settings.Save()
        ' The green lights were hidden above, so this check reads False and the five answer
        ' buttons end disabled.
        If Form1.Foco_Verde_Izquierda.Visible = True Or Form1.Foco_Verde_Derecha.Visible = True Then
            Form4.Btn_Answer1.Enabled = True
            Form4.Btn_Answer2.Enabled = True
            Form4.Btn_Answer3.Enabled = True
            Form4.Btn_Answer4.Enabled = True
            Form4.Btn_Answer5.Enabled = True
        Else
            Form4.Btn_Answer1.Enabled = False
            Form4.Btn_Answer2.Enabled = False
            Form4.Btn_Answer3.Enabled = False
            Form4.Btn_Answer4.Enabled = False
            Form4.Btn_Answer5.Enabled = False
        End If
        ' Total_Head was zeroed above, so the box reads "0" and the check below disables the Left
        ' and Right buttons.
        Form1.Box_Head.Text = My.Settings.Total_Head
        ' This compares text, so the disabling depends on Total_Head turning into exactly "0" when
        ' assigned to the box, as a zeroed numeric setting does.
        If Form1.Box_Head.Text = "0" Then
            Form4.Btn_Right.Enabled = False
            Form4.Btn_Left.Enabled = False
        End If
        ' Comparing a Boolean to 0 is True only when it is False. Both lights were enabled
        ' above, so Btn_Error1 ends disabled.
        If Form4.Light_Left.Enabled = 0 Or Form4.Light_Right.Enabled = 0 Then
            Form4.Btn_Error1.Enabled = True
        Else
            Form4.Btn_Error1.Enabled = False
        End If
        ' The label is loaded with the first question before the chain below reads it. Back is
        ' disabled and Forward enabled so that only forward navigation is offered.
        Form4.Label_Pregunta.Text = My.Settings.Pregunta1
        Form4.Btn_Back.Enabled = False
        Form4.Btn_Forward.Enabled = True
        ' The error count and assigned points are zeroed, and the third Save persists them.
        My.Settings.Total_Errores = 0
        My.Settings.Puntos_Asignados = 0
        My.Settings.Save()
        ' Box_Head is set again from the literal 0, giving the same "0" it already held from
        ' Total_Head.
        Form1.Box_Head.Text = 0
        ' This assignment comes after the last Save, so it stays in memory until some later Save
        ' writes the settings.
        My.Settings.Puntos_Asignados = 0
        ' The label was just loaded from Pregunta1, so this first test compares it with the same
        ' setting. Under Option Compare Text the match is case-insensitive, and the first branch
        ' is the one that runs.
        If Form4.Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta1
            ' The option boxes get the labels "1" to "5" and the value boxes are emptied. All of
            ' them are still at height 0 from the start of the method, so nothing shows yet.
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
            ' Question 1 has no predecessor, so Back stays off.
            Form4.Btn_Back.Enabled = False
            My.Settings.Total_Errores = 0
            ' Background mode returns as soon as playback starts, so the timer below starts while
            ' ronda1 is still playing. A later My.Computer.Audio.Play call would stop this sound.
            My.Computer.Audio.Play(My.Resources.ronda1, AudioPlayMode.Background)
            ' Only this branch plays the sound and starts Form4's Timer_Rondas. The other branches
            ' change text and settings but start nothing.
            Form4.Timer_Rondas.Start()

        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta3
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta4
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta5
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta6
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta7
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta8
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta9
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta10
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta11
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta12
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta13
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta14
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta15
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta16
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta17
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta18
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta19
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
        ElseIf Form4.Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form4.Label_Pregunta.Text = My.Settings.Pregunta20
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
            ' Only this branch touches Forward. It is turned off because the chain above offers no
            ' step past Pregunta20.
            Form4.Btn_Forward.Enabled = False
        End If
        ' The dialog closes only after every write above. Form1 and Form4 are separate default
        ' instances, so they keep the reset state after this form is gone.
        Me.Close()
    End Sub
End Class
