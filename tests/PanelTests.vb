Imports _100_Mexicanos
Imports _100_Mexicanos.My

''' <summary>
''' Every test starts from Abrir, which closes every open form, so Panel and Board give fresh
''' default instances each time.
''' </summary>
Public Class PanelTests
    Private ReadOnly Property Panel As Form4
        Get
            Return MyProject.Forms.Form4
        End Get
    End Property
    Private ReadOnly Property Board As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Fills all 20 questions with known answers and points, opens both windows and presses Start,
    ''' so question 1 is on the board.
    ''' </summary>
    Private Sub Empezar()
        Llenar()
        Abrir()
        Panel.Btn_Start.PerformClick()
    End Sub

    ''' <summary>
    ''' Covered slots show their numbers, so a board that is fully covered reads 1 to 5 here.
    ''' </summary>
    Private Function Ranuras() As String()
        Return {Board.Box_Opc1.Text, Board.Box_Opc2.Text, Board.Box_Opc3.Text, Board.Box_Opc4.Text, Board.Box_Opc5.Text}
    End Function

    <Fact>
    Public Sub Start_shows_question_1_and_the_round_banner_then_a_second_press_offers_reset()
        Run(Sub()
                Empezar()
                Assert.Equal("P1", Panel.Label_Pregunta.Text)
                Assert.Equal({"1", "2", "3", "4", "5"}, Ranuras())
                Assert.Equal({"0", "0", "0"}, {Board.Box_Head.Text, Board.Box_Left.Text, Board.Box_Right.Text})
                ' Tick calls the timer's handler at once, so the round banner shows without
                ' waiting for the interval.
                Tick(Panel.Timer_Rondas)
                Assert.True(Board.Label_Rondas.Visible)
                Assert.Equal("RONDA 1", Board.Label_Rondas.Text)
                ' Timer_Stop hides the banner and also stops Timer_Rondas, so it is not shown
                ' again.
                Tick(Panel.Timer_Stop)
                Assert.False(Board.Label_Rondas.Visible)
                Assert.False(Panel.Timer_Rondas.Enabled)
                ' While a game runs, Start does not restart but asks first through Form_Reset.
                Panel.Btn_Start.PerformClick()
                Assert.True(Abierto(Of Form_Reset)())
            End Sub)
    End Sub

    <Fact>
    Public Sub Reset_no_changes_nothing_and_yes_goes_back_to_question_1()
        Run(Sub()
                Empezar()
                Panel.Light_Left.PerformClick()
                Panel.Btn_Answer1.PerformClick()
                ' The left team buzzes, reveals answer 1 worth 40 and is given the pot by hand
                ' before Forward.
                Panel.Btn_Left.PerformClick()
                Panel.Btn_Forward.PerformClick()
                Panel.Btn_Start.PerformClick()
                MyProject.Forms.Form_Reset.Btn_No.PerformClick()
                Assert.False(Abierto(Of Form_Reset)())
                ' No leaves the game as it was: still question 2 with the left total at 40.
                Assert.Equal("P2", Panel.Label_Pregunta.Text)
                Assert.Equal("40", Board.Box_Left.Text)
                Panel.Light_Right.PerformClick()
                Panel.Btn_Answer3.PerformClick()
                Panel.Btn_Start.PerformClick()
                ' Yes goes back to question 1, covers all five slots, clears the pot and both
                ' totals and puts Turno and Robo back to 1.
                MyProject.Forms.Form_Reset.Btn_Si.PerformClick()
                Assert.False(Abierto(Of Form_Reset)())
                Assert.Equal("P1", Panel.Label_Pregunta.Text)
                Assert.Equal({59, 59, 59, 59, 59}, {Board.Tapa1.Height, Board.Tapa2.Height, Board.Tapa3.Height, Board.Tapa4.Height, Board.Tapa5.Height})
                Assert.Equal({"0", "0", "0"}, {Board.Box_Head.Text, Board.Box_Left.Text, Board.Box_Right.Text})
                Assert.Equal({1, 1}, {MySettings.Default.Turno, MySettings.Default.Robo})
            End Sub)
    End Sub

    <Fact>
    Public Sub Buzzing_lights_that_team_and_unlocks_the_answers()
        Run(Sub()
                Empezar()
                ' The answer buttons stay locked until a team buzzes.
                Assert.False(Panel.Btn_Answer1.Enabled)
                Panel.Light_Right.PerformClick()
                Assert.True(Board.Foco_Verde_Derecha.Visible)
                Assert.False(Board.Foco_Verde_Izquierda.Visible)
                Assert.True(Panel.Btn_Answer1.Enabled And Panel.Btn_Answer5.Enabled And Panel.Btn_Error1.Enabled)
                ' PerformClick does nothing on a disabled button, so the left light is enabled by
                ' hand to buzz a second time.
                Panel.Light_Left.Enabled = True
                Panel.Light_Left.PerformClick()
                ' The later buzz moves the green light, so only one team is ever lit.
                Assert.True(Board.Foco_Verde_Izquierda.Visible)
                Assert.False(Board.Foco_Verde_Derecha.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Reveals_fill_the_pot_slide_the_cover_and_pay_the_lit_team_when_all_are_out()
        Run(Sub()
                Empezar()
                Panel.Light_Left.PerformClick()
                Panel.Btn_Answer1.PerformClick()
                ' The reveal writes the answer text and its points into slot 1 and adds the 40 to
                ' the pot.
                Assert.Equal({"R1.1", "40", "40"}, {Board.Box_Opc1.Text, Board.Box_Opc1_Value.Text, Board.Box_Head.Text})
                Panel.Btn_Answer2.PerformClick()
                ' 40 + 25 = 65.
                Assert.Equal("65", Board.Box_Head.Text)
                ' The cover is driven by its own timer; ticking it at most 30 times is enough for
                ' the cover to reach 0 and the timer to stop.
                For i As Integer = 1 To 30
                    If Panel.Timer_Resize1.Enabled Then Tick(Panel.Timer_Resize1)
                Next
                Assert.False(Panel.Timer_Resize1.Enabled)
                Assert.Equal(0, Board.Tapa1.Height)
                Panel.Btn_Answer3.PerformClick()
                Panel.Btn_Answer4.PerformClick()
                ' With four answers out the pot holds 40 + 25 + 15 + 12 = 92, still unpaid.
                Assert.Equal("0", Board.Box_Left.Text)
                Panel.Btn_Answer5.PerformClick()
                ' The fifth answer (8) makes 100, paid at once to the lit left team; the pot
                ' empties and Timer_Completado starts.
                Assert.Equal({"100", "0"}, {Board.Box_Left.Text, Board.Box_Head.Text})
                Assert.True(Panel.Timer_Completado.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Awarding_by_hand_adds_the_pot_once_and_never_an_empty_one()
        Run(Sub()
                Empezar()
                Panel.Light_Right.PerformClick()
                ' The pot is still empty here, so pressing the left award gives nothing and
                ' Puntos_Asignados stays 0.
                Panel.Btn_Left.PerformClick()
                Assert.Equal(0, MySettings.Default.Puntos_Asignados)
                Panel.Btn_Answer1.PerformClick()
                ' With 40 in the pot the right award pays it, empties the pot and disables both
                ' award buttons, so the same pot cannot be paid twice.
                Panel.Btn_Right.PerformClick()
                Assert.Equal({"40", "0"}, {Board.Box_Right.Text, Board.Box_Head.Text})
                Assert.False(Panel.Btn_Left.Enabled Or Panel.Btn_Right.Enabled)
                ' The award is also stored in the settings total.
                Assert.Equal(40, MySettings.Default.Total_Right)
                ' The total stays in front of the green light that the award turns on.
                Hasta(Function() False, 1000)
                Dim pantalla As New Bitmap(1, 1)
                Using g = Graphics.FromImage(pantalla)
                    ' One pixel is copied from the screen, 3,3 inside the right total box; it must
                    ' match the board's background colour.
                    g.CopyFromScreen(Board.Box_Right.PointToScreen(New Point(3, 3)), Point.Empty, pantalla.Size)
                End Using
                Assert.Equal(Board.BackColor.ToArgb(), pantalla.GetPixel(0, 0).ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub Three_strikes_pass_the_turn_and_a_steal_pays_the_other_team()
        Run(Sub()
                Empezar()
                Panel.Light_Left.PerformClick()
                Panel.Btn_Answer1.PerformClick()
                Panel.Btn_Error1.PerformClick()
                Assert.True(Board.Img_Tache1.Visible)
                Panel.Btn_Error1.PerformClick()
                Assert.True(Board.Img_Tache2.Visible)
                ' The third error shows the third cross, hands the light to the other team and
                ' sets Robo to 2.
                Panel.Btn_Error1.PerformClick()
                Assert.True(Board.Img_Tache3.Visible)
                Assert.True(Board.Foco_Verde_Derecha.Visible)
                Assert.False(Board.Foco_Verde_Izquierda.Visible)
                Assert.Equal(2, MySettings.Default.Robo)
                Panel.Btn_Answer2.PerformClick()
                ' In the steal, answer 2 brings the pot to 40 + 25 = 65, and all of it goes to the
                ' right team while the left one keeps 0.
                Assert.Equal({"65", "0", "0"}, {Board.Box_Right.Text, Board.Box_Left.Text, Board.Box_Head.Text})
                ' Timer_Error_Stop hides all three crosses.
                Tick(Panel.Timer_Error_Stop)
                Assert.False(Board.Img_Tache1.Visible Or Board.Img_Tache2.Visible Or Board.Img_Tache3.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Forward_and_back_step_through_the_questions_and_cover_the_board()
        Run(Sub()
                Empezar()
                Panel.Light_Left.PerformClick()
                Panel.Btn_Answer1.PerformClick()
                ' Forward goes to question 2, covers slot 1 again and drops the 40 left in the
                ' pot, since nobody took it.
                Panel.Btn_Forward.PerformClick()
                Assert.Equal("P2", Panel.Label_Pregunta.Text)
                Assert.Equal({59, "0"}, {Board.Tapa1.Height, Board.Box_Head.Text})
                Assert.Equal({"1", "2", "3", "4", "5"}, Ranuras())
                Panel.Btn_Back.PerformClick()
                Assert.Equal("P1", Panel.Label_Pregunta.Text)
                ' Back cannot go before question 1.
                Assert.False(Panel.Btn_Back.Enabled)
                ' 19 more steps from question 1 reach question 20, the last, where Forward is
                ' disabled.
                For n As Integer = 2 To 20
                    Panel.Btn_Forward.PerformClick()
                Next
                Assert.Equal("P20", Panel.Label_Pregunta.Text)
                Assert.False(Panel.Btn_Forward.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Winning_a_round_flashes_the_win_cover()
        Run(Sub()
                Empezar()
                Panel.Light_Left.PerformClick()
                ' The lit left team reveals all five answers, which completes the round.
                For Each b In {Panel.Btn_Answer1, Panel.Btn_Answer2, Panel.Btn_Answer3, Panel.Btn_Answer4, Panel.Btn_Answer5}
                    b.PerformClick()
                Next
                ' The end of a round runs as a chain of timers, ticked here in order; after
                ' Timer_Termina, Timer_Completado is stopped.
                Tick(Panel.Timer_Completado)
                Tick(Panel.Timer_Campana)
                Tick(Panel.Timer_Termina)
                Assert.False(Panel.Timer_Completado.Enabled)
                Tick(Panel.Timer_Win)
                Assert.True(Board.Tapa_Win.Visible)
                ' The cover is seen in front of the revealed answers.
                Hasta(Function() False, 1000)
                Dim pantalla As New Bitmap(1, 1)
                Using g = Graphics.FromImage(pantalla)
                    ' A screen pixel inside the cover is compared with a pixel of the cover's own
                    ' background image.
                    g.CopyFromScreen(Board.Tapa_Win.PointToScreen(New Point(260, 171)), Point.Empty, pantalla.Size)
                End Using
                Assert.Equal(CType(Board.Tapa_Win.BackgroundImage, Bitmap).GetPixel(24, 24).ToArgb(), pantalla.GetPixel(0, 0).ToArgb())
                ' Timer_Win_Off hides the cover again.
                Tick(Panel.Timer_Win_Off)
                Assert.False(Board.Tapa_Win.Visible)
            End Sub)
    End Sub
End Class
