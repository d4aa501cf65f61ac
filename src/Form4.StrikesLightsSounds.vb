' Drives a game-show host panel: handlers on this form respond to its buttons and timers by
' changing controls on Form1, such as the strike images, the green side lights, the score boxes
' and the round banner. Counters such as Turno, Total_Errores, Robo, Risas and the team totals
' live in My.Settings and are saved, so they persist between runs. A strike click advances a
' three-step strike cycle and starts one of the Error timers. Each Error timer's tick starts
' Timer_Error_Stop, which switches sides or resets the count and then stops them all. Option
' Compare Text makes the string comparisons below, including the question-to-round matching,
' case-insensitive.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a strike. The first block only reacts to the current state. The Total_Errores blocks
    ''' below then act once per click: the 1 and 2 branches exit early, and the 0 branch is reached
    ''' only when the count is still 0. Example starting from 0: the first click shows Img_Tache1,
    ''' sets the count to 1 and starts Error1. The second shows Img_Tache2, sets 2 and starts
    ''' Error2. The third shows Img_Tache3, adds one to Robo, resets the count to 0 and moves the
    ''' green light to the other side.
    ''' </summary>
    Private Sub Btn_Error1_Click(sender As Object, e As EventArgs) Handles Btn_Error1.Click

        My.Computer.Audio.Play(My.Resources.no_esta, AudioPlayMode.Background)

        ' Turno counts every strike click, so the Turno = 3 tests match only when this running
        ' count is exactly 3. It is not saved here; it is persisted only by one of the Save calls
        ' that follow.
        My.Settings.Turno += 1

        ' The head box text is compared with the number 0, so VB converts it to a number. With an
        ' empty head pot and a lit side, Error1 starts here, but execution still falls through to
        ' the Total_Errores checks below.
        If Form1.Box_Head.Text = 0 And Form1.Foco_Verde_Derecha.Visible = True Then

            Error1.Start()

        ElseIf Form1.Box_Head.Text = 0 And Form1.Foco_Verde_Izquierda.Visible = True Then

            Error1.Start()

        ElseIf My.Settings.Turno = 3 And Form1.Box_Head.Text > 0 And My.Settings.Total_Errores = 1 And Form1.Box_Opc1.Text = "1" Then

            ' Third-turn case with one strike recorded and option box 1 showing "1". Total_Errores
            ' stays 1, so the next block still runs on this same click and shows Img_Tache2.
            Form1.Img_Tache1.Visible = True
            My.Settings.Total_Errores = 1
            My.Settings.Save()

            Timer_Error_Stop.Start()

        End If

        If My.Settings.Total_Errores = 1 Then

            Form1.Img_Tache2.Visible = True
            My.Settings.Total_Errores += 1
            My.Settings.Save()

            Error2.Start()

            Exit Sub

        End If

        If My.Settings.Total_Errores = 2 Then

            ' Each completed set of three strikes adds one to Robo; the scoring branch below and
            ' Timer_Error_Stop_Tick test its value.
            My.Settings.Robo += 1

            Form1.Img_Tache3.Visible = True
            ' The count is incremented and then set to 0, so the net effect is a reset ready for
            ' the next three-strike cycle.
            My.Settings.Total_Errores += 1
            My.Settings.Total_Errores = 0
            My.Settings.Save()

            ' The lit side is swapped so the other side holds the green light; if neither light is
            ' visible, nothing moves.
            If Form1.Foco_Verde_Izquierda.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = True
                Form1.Foco_Verde_Izquierda.Visible = False
                Btn_Error1.Enabled = True

            ElseIf Form1.Foco_Verde_Derecha.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = False
                Form1.Foco_Verde_Izquierda.Visible = True
                Btn_Error1.Enabled = True

            End If

            ' Error3 leads to Timer_Error_Stop like the other Error timers, and Error3_Campana is
            ' stopped there as well.
            Error3.Start()
            Error3_Campana.Start()

            Exit Sub

        End If

        If My.Settings.Total_Errores = 0 Then

            ' Runs only when Robo is 2. The head pot goes to the side opposite the lit light: with
            ' the left light on, Box_Head is added to Total_Right. Example: Total_Right 40 plus a
            ' head of 25 gives 65, and the head is then zeroed. Val reads the leading number of
            ' the text, so non-numeric text adds 0.
            If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True Then

                Timer_Campana.Start()

                Btn_Right.Enabled = False
                Btn_Left.Enabled = False

                My.Settings.Total_Right += Val(Form1.Box_Head.Text)
                My.Settings.Save()
                Form1.Box_Right.Text = My.Settings.Total_Right

                My.Settings.Total_Head = 0
                My.Settings.Save()
                Form1.Box_Head.Text = My.Settings.Total_Head

                ' Puntos_Asignados counts each time a pot is awarded through these two branches.
                My.Settings.Puntos_Asignados += 1
                My.Settings.Save()

            ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True Then

                ' Mirror of the branch above: the right light sends the head pot to Total_Left.
                Timer_Campana.Start()

                Btn_Right.Enabled = False
                Btn_Left.Enabled = False

                My.Settings.Total_Left += Val(Form1.Box_Head.Text)
                My.Settings.Save()

                Form1.Box_Left.Text = My.Settings.Total_Left

                My.Settings.Total_Head = 0
                My.Settings.Save()
                Form1.Box_Head.Text = My.Settings.Total_Head

                My.Settings.Puntos_Asignados += 1
                My.Settings.Save()

            End If

            ' Reached in every 0 case, including right after an award, so the strike cycle
            ' restarts at 1 with the first strike image and Error1.
            Form1.Img_Tache1.Visible = True
            My.Settings.Total_Errores += 1
            My.Settings.Save()

            Error1.Start()

        End If


    End Sub

    ''' <summary>
    ''' Only shows Form_Salir; this form stays open.
    ''' </summary>
    Private Sub Btn_Salir_Click(sender As Object, e As EventArgs) Handles Btn_Salir.Click

        Form_Salir.Show()

    End Sub

    ''' <summary>
    ''' Shows the round banner by finding which stored question, Pregunta1 through Pregunta20,
    ''' equals the current question label. The first match wins, and case is ignored. If none
    ''' matches, the banner is left as it was, but Timer_Stop still starts.
    ''' </summary>
    Private Sub Timer_Rondas_Tick(sender As Object, e As EventArgs) Handles Timer_Rondas.Tick

        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 1"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 2"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 3"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 4"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 5"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 6"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 7"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 8"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 9"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 10"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 11"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 12"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 13"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 14"
            ' Only round 14 also plays the presentacion sound.
            My.Computer.Audio.Play(My.Resources.presentacion, AudioPlayMode.Background)
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 15"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 16"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 17"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 18"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 19"
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            Form1.Label_Rondas.Visible = True
            Form1.Label_Rondas.Text = "RONDA 20"
        End If

        ' Timer_Stop hides the banner after its own interval, which sets how long "RONDA n" stays
        ' visible.
        Timer_Stop.Start()

    End Sub

    ''' <summary>
    ''' Stops both timers, so the banner is not shown again until Timer_Rondas is started again.
    ''' </summary>
    Private Sub Timer_Stop_Tick(sender As Object, e As EventArgs) Handles Timer_Stop.Tick

        Timer_Rondas.Stop()

        Form1.Label_Rondas.Visible = False

        Timer_Stop.Stop()

    End Sub

    ''' <summary>
    ''' Error1, Error2 and Error3 only delay the cleanup: the strike images stay up for that timer's
    ''' interval plus Timer_Error_Stop's own before they are hidden.
    ''' </summary>
    Private Sub Error1_Tick(sender As Object, e As EventArgs) Handles Error1.Tick

        Timer_Error_Stop.Start()

    End Sub

    Private Sub Error3_Tick(sender As Object, e As EventArgs) Handles Error3.Tick

        Timer_Error_Stop.Start()

    End Sub

    Private Sub Error2_Tick(sender As Object, e As EventArgs) Handles Error2.Tick

        Timer_Error_Stop.Start()

    End Sub
    ''' <summary>
    ''' Runs once after a strike display. It decides whether the green light changes sides and
    ''' resets Total_Errores in those cases. It then stops every Error timer and hides all three
    ''' strike images.
    ''' </summary>
    Private Sub Timer_Error_Stop_Tick(sender As Object, e As EventArgs) Handles Timer_Error_Stop.Tick

        If Form1.Box_Head.Text = 0 And Form1.Foco_Verde_Derecha.Visible = True Then

            ' With an empty head pot and the right light on, Robo 2 only swaps the light. Robo 1
            ' also clears the strike count and plays the triangulo cue.
            If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = True
                Form1.Foco_Verde_Izquierda.Visible = False

            ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = False
                Form1.Foco_Verde_Izquierda.Visible = True

            ElseIf My.Settings.Robo = 1 And Form1.Foco_Verde_Izquierda.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = True
                Form1.Foco_Verde_Izquierda.Visible = False

                Form1.Img_Tache1.Visible = True
                My.Settings.Total_Errores = 0
                My.Settings.Save()
                My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)


            ElseIf My.Settings.Robo = 1 And Form1.Foco_Verde_Derecha.Visible = True Then

                Form1.Foco_Verde_Derecha.Visible = False
                Form1.Foco_Verde_Izquierda.Visible = True

                Form1.Img_Tache1.Visible = True
                My.Settings.Total_Errores = 0
                My.Settings.Save()
                My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)


            End If

        ElseIf Form1.Box_Head.Text = 0 And Form1.Foco_Verde_Izquierda.Visible = True Then

            ' With an empty head pot, the left light passes to the right whatever Robo is, and the
            ' strike count is cleared.
            Form1.Foco_Verde_Derecha.Visible = True
            Form1.Foco_Verde_Izquierda.Visible = False

            Form1.Img_Tache1.Visible = True
            My.Settings.Total_Errores = 0
            My.Settings.Save()
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)


        ElseIf My.Settings.Turno = 3 And Form1.Box_Head.Text > 0 And My.Settings.Total_Errores = 1 And Form1.Box_Opc1.Text = "1" Then

            ' Same Turno = 3 case as in the click handler; here it clears the strike count.
            Form1.Img_Tache1.Visible = True
            My.Settings.Total_Errores = 0
            My.Settings.Save()

        End If

        ' Stopping all three Error timers keeps any of them from starting this cleanup again on a
        ' later tick.
        Error1.Stop()
        Error2.Stop()
        Error3.Stop()


        Form1.Img_Tache1.Visible = False
        Form1.Img_Tache2.Visible = False
        Form1.Img_Tache3.Visible = False

        ' Stopping itself makes this handler one-shot until an Error timer or the strike click
        ' starts it again.
        Timer_Error_Stop.Stop()
        Error3_Campana.Stop()

    End Sub

    ''' <summary>
    ''' Gives the green light to the right side. When the head pot is 0, both light buttons are
    ''' disabled, so the side cannot be changed until they are enabled again. The strike button and
    ''' all five answer buttons are enabled in every case.
    ''' </summary>
    Private Sub Light_Right_Click(sender As Object, e As EventArgs) Handles Light_Right.Click

        My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)
        Form1.Foco_Verde_Derecha.Visible = True
        Form1.Foco_Verde_Izquierda.Visible = False
        If Form1.Box_Head.Text = 0 Then
        Light_Right.Enabled = False
        End If
        If Form1.Box_Head.Text = 0 Then
        Light_Left.Enabled = False
        End If

        Btn_Error1.Enabled = True
        Btn_Answer1.Enabled = True
        Btn_Answer2.Enabled = True
        Btn_Answer3.Enabled = True
        Btn_Answer4.Enabled = True
        Btn_Answer5.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirror of Light_Right_Click for the left side.
    ''' </summary>
    Private Sub Light_Left_Click(sender As Object, e As EventArgs) Handles Light_Left.Click

        My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background)
        Form1.Foco_Verde_Derecha.Visible = False
        Form1.Foco_Verde_Izquierda.Visible = True
        If Form1.Box_Head.Text = 0 Then
            Light_Right.Enabled = False
        End If
        If Form1.Box_Head.Text = 0 Then
            Light_Left.Enabled = False
        End If
        Btn_Error1.Enabled = True
        Btn_Answer1.Enabled = True
        Btn_Answer2.Enabled = True
        Btn_Answer3.Enabled = True
        Btn_Answer4.Enabled = True
        Btn_Answer5.Enabled = True

    End Sub

    ''' <summary>
    ''' Cycles through five laugh sounds using the saved Risas counter. Values 0 to 3 play a sound
    ''' and advance; 4 plays the fifth sound and wraps to 0. A value outside 0 to 4 plays nothing
    ''' and is never changed here.
    ''' </summary>
    Private Sub Btn_Risas_Click(sender As Object, e As EventArgs) Handles Btn_Risas.Click

        If My.Settings.Risas = 0 Then
            My.Computer.Audio.Play(My.Resources.risas_publico, AudioPlayMode.Background)
            My.Settings.Risas += 1
            My.Settings.Save()
        ElseIf My.Settings.Risas = 1 Then
            My.Computer.Audio.Play(My.Resources.risas_publico2, AudioPlayMode.Background)
            My.Settings.Risas += 1
            My.Settings.Save()
        ElseIf My.Settings.Risas = 2 Then
            My.Computer.Audio.Play(My.Resources.risas_publico3, AudioPlayMode.Background)
            My.Settings.Risas += 1
            My.Settings.Save()
        ElseIf My.Settings.Risas = 3 Then
            My.Computer.Audio.Play(My.Resources.risas_publico4, AudioPlayMode.Background)
            My.Settings.Risas += 1
            My.Settings.Save()
        ElseIf My.Settings.Risas = 4 Then
            My.Computer.Audio.Play(My.Resources.risas_publico5, AudioPlayMode.Background)
            My.Settings.Risas = 0
            My.Settings.Save()
        End If

    End Sub

    Private Sub Btn_Aplausos_Click(sender As Object, e As EventArgs) Handles Btn_Aplausos.Click

        My.Computer.Audio.Play(My.Resources.efecto_aplausos, AudioPlayMode.Background)

    End Sub

    ''' <summary>
    ''' Only shows Form3; this form stays open.
    ''' </summary>
    Private Sub Btn_Puntaje_Click(sender As Object, e As EventArgs) Handles Btn_Puntaje.Click


        Form3.Show()


    End Sub

End Class
