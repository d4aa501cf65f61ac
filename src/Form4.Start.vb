' Handles the start button for a round. On the first press, tracked by the persisted Iniciar
' setting, it resets the round's saved scores and counters, restores Form1's display (score boxes,
' Tapa controls, numbered option boxes) and shows the first question. It then plays the ronda1
' sound and starts Timer_Rondas. State is shared through My.Settings, which is saved at several
' points so values survive a restart, and through Form1's default instance, whose controls this
' form writes directly. Once Iniciar is non-zero, later presses only show Form_Reset, and Option
' Compare Text makes every string = in the file case-insensitive.
Option Compare Text
Partial Public Class Form4   'Ronda_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Several later checks read controls and settings that earlier steps in this same call have
    ''' just set, so reordering the steps changes which branches are taken.
    ''' </summary>
    Private Sub Btn_Start_Click(sender As Object, e As EventArgs) Handles Btn_Start.Click
        ' Iniciar works as a one-shot guard. Example: with Iniciar 0 the setup runs and Iniciar
        ' becomes 1, so the next click, even after a restart, sees 1 and goes to the Else branch.
        If My.Settings.Iniciar = 0 Then
            My.Settings.Iniciar += 1
            ' Saving right after the increment persists the guard before the rest of the setup
            ' runs.
            My.Settings.Save()

            ' Btn_Error1 is also set to False just below, and its final state is decided by the
            ' lights check after the head box is filled.
            If Light_Left.Enabled = True And Light_Right.Enabled = True Then
                Btn_Error1.Enabled = False
            End If

            ' Robo and Turno both start at 1 for the round and are saved together.
            My.Settings.Robo = 1
            My.Settings.Turno = 1
            My.Settings.Save()

            Btn_Error1.Enabled = False

            ' Hiding both green lights here is what makes the answer-button check further down
            ' take its Else branch.
            Form1.Foco_Verde_Izquierda.Visible = False
            Form1.Foco_Verde_Derecha.Visible = False
            ' Both lights end enabled, which is why the later Light_Left/Light_Right check leaves
            ' Btn_Error1 disabled.
            Light_Left.Enabled = True
            Light_Right.Enabled = True
            ' The persisted totals are zeroed. Box_Left and Box_Right receive the Integer 0, which
            ' the implicit conversion writes as "0".
            My.Settings.Total_Head = 0
            My.Settings.Total_Left = 0
            My.Settings.Total_Right = 0

            Form1.Box_Left.Text = 0
            Form1.Box_Right.Text = 0
            My.Settings.Save()

            ' The green lights were hidden above, so this condition is False and all five answer
            ' buttons end disabled. The True branch matters only if that earlier step changes.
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

            ' Total_Head was zeroed above, so the box shows "0", the comparison matches and both
            ' Btn_Right and Btn_Left are disabled.
            Form1.Box_Head.Text = My.Settings.Total_Head
            If Form1.Box_Head.Text = "0" Then
                Btn_Right.Enabled = False
                Btn_Left.Enabled = False
            End If

            ' Both lights were enabled above, so this takes the Else branch and Btn_Error1 stays
            ' disabled. It would be enabled only if either light were disabled at this point.
            If Light_Left.Enabled = False Or Light_Right.Enabled = False Then
                Btn_Error1.Enabled = True
            Else
                Btn_Error1.Enabled = False
            End If


            ' The first question is loaded, Back is turned off and Forward is turned on.
            Label_Pregunta.Text = My.Settings.Pregunta1
            Btn_Back.Enabled = False
            Btn_Forward.Enabled = True

            ' The error count and assigned points are zeroed and saved together, so a restart does
            ' not carry over the previous round's figures.
            My.Settings.Total_Errores = 0
            My.Settings.Puntos_Asignados = 0
            My.Settings.Save()

            ' Box_Head and Puntos_Asignados are set to 0 once more. Puntos_Asignados is not saved
            ' again here, but its saved value is already 0.
            Form1.Box_Head.Text = 0
            My.Settings.Puntos_Asignados = 0

            ' All five Tapa controls on Form1 are made visible for the new round.
            Form1.Tapa1.Visible = True
            Form1.Tapa2.Visible = True
            Form1.Tapa3.Visible = True
            Form1.Tapa4.Visible = True
            Form1.Tapa5.Visible = True


            ' The label was just set to Pregunta1, so this first branch is the one taken here.
            ' Under Option Compare Text, if two question settings are equal ignoring case, the
            ' earliest matching branch wins.
            If Label_Pregunta.Text = My.Settings.Pregunta1 Then
                Label_Pregunta.Text = My.Settings.Pregunta1
                ' Each option box is labelled with its position from 1 to 5, and each matching
                ' value box is emptied so no earlier answer text remains.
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

                Btn_Back.Enabled = False
                My.Settings.Total_Errores = 0
                ' Background mode returns without waiting for the sound, so Timer_Rondas starts
                ' while ronda1 is still playing.
                My.Computer.Audio.Play(My.Resources.ronda1, AudioPlayMode.Background)
                Timer_Rondas.Start()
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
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
            ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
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
                ' Only this branch turns Forward off, once the label has moved from Pregunta19 to
                ' Pregunta20.
                Btn_Forward.Enabled = False
            End If

        Else
            ' This is reached whenever Iniciar is non-zero. Instead of restarting the round, it
            ' shows the Form_Reset default instance and leaves every setting and Form1 control
            ' untouched.
            Form_Reset.Show()
        End If

    End Sub

End Class
