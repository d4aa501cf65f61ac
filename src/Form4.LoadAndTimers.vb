' Runs Form4's startup licence check and the timers that drive Form1's game show. On load it
' copies Form1's title and decides which buttons are enabled. For an unregistered copy it records
' a 15-day trial deadline in My.Settings on first run, and Timer1 then hides this form once that
' deadline passes. A chain of timers plays the answer, bell and ending sounds in order, then
' flashes Form1's win overlay. Five resize timers each slide one of Form1's covers away. Text
' comparison mode makes string tests here, such as Box_Head against "0", ignore case.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label_Pregunta.Text = Form1.Label_Title.Text
        ' Unregistered copies take the trial path and leave the buttons as the designer set them.
        ' Registered copies skip the trial path and set button states from the stored deadline and
        ' from Form1.
        If My.Settings.ProductoRegistrado = False Then
            ' Haingresado marks that the first run has already happened, so the deadline is
            ' written only once and later launches reuse it.
            If My.Settings.Haingresado = False Then
                MsgBox("Bienvenido a esta versión de Prueba")

                Timer1.Start()
                Form5.Label_Fecha.Text = DateTime.Now

                ' The deadline is now plus 15 days; for example, a first launch on the 1st expires
                ' on the 16th at the same time of day. Save persists it, so restarting the program
                ' does not reset the trial.
                My.Settings.fechaCaducidad = DateTime.Now.AddDays(15)
                My.Settings.Haingresado = True
                Form5.Label_Caducidad.Text = My.Settings.fechaCaducidad
                My.Settings.Save()
            Else
                MsgBox("Hola nuevamente, recuerde que está usando una versión de prueba")
                Timer1.Start()
                Form5.Label_Fecha.Text = DateTime.Now

                Form5.Label_Caducidad.Text = My.Settings.fechaCaducidad
            End If
        Else
            ' Past the stored deadline, Start stays disabled. Otherwise only Btn_Start becomes
            ' enabled in the else branch; the rest of the setup is the same in both branches.
            If DateTime.Now > My.Settings.fechaCaducidad Then
                Btn_Start.Enabled = False
                Btn_Answer1.Enabled = False
                Btn_Answer2.Enabled = False
                Btn_Answer3.Enabled = False
                Btn_Answer4.Enabled = False
                Btn_Answer5.Enabled = False
                Btn_Right.Enabled = False
                Btn_Left.Enabled = False
                Btn_Back.Enabled = False
                Btn_Forward.Enabled = False
                Light_Left.Enabled = False
                Light_Right.Enabled = False

                If Form1.Box_Head.Text = "0" Then
                    Btn_Right.Enabled = False
                    Btn_Left.Enabled = False

                End If

                ' Both lights were disabled just above, so this test enables Btn_Error1. The Form1
                ' check below then sets Btn_Error1 again.
                If Light_Left.Enabled = False Or Light_Right.Enabled = False Then
                    Btn_Error1.Enabled = True
                Else
                    Btn_Error1.Enabled = False
                End If

                ' The final state of the answer buttons and Btn_Error1 follows Form1's green
                ' lights. If either light is visible, all six are enabled; if neither is, all six
                ' are disabled.
                If Form1.Foco_Verde_Izquierda.Visible = True Or Form1.Foco_Verde_Derecha.Visible = True Then
                    Btn_Error1.Enabled = True
                    Btn_Answer1.Enabled = True
                    Btn_Answer2.Enabled = True
                    Btn_Answer3.Enabled = True
                    Btn_Answer4.Enabled = True
                    Btn_Answer5.Enabled = True
                Else
                    Btn_Error1.Enabled = False
                    Btn_Answer1.Enabled = False
                    Btn_Answer2.Enabled = False
                    Btn_Answer3.Enabled = False
                    Btn_Answer4.Enabled = False
                    Btn_Answer5.Enabled = False

                End If

            Else

                Btn_Start.Enabled = True
                Btn_Answer1.Enabled = False
                Btn_Answer2.Enabled = False
                Btn_Answer3.Enabled = False
                Btn_Answer4.Enabled = False
                Btn_Answer5.Enabled = False
                Btn_Right.Enabled = False
                Btn_Left.Enabled = False
                Btn_Back.Enabled = False
                Btn_Forward.Enabled = False
                Light_Left.Enabled = False
                Light_Right.Enabled = False

                If Form1.Box_Head.Text = "0" Then
                    Btn_Right.Enabled = False
                    Btn_Left.Enabled = False

                End If

                If Light_Left.Enabled = False Or Light_Right.Enabled = False Then
                    Btn_Error1.Enabled = True
                Else
                    Btn_Error1.Enabled = False
                End If

                If Form1.Foco_Verde_Izquierda.Visible = True Or Form1.Foco_Verde_Derecha.Visible = True Then
                    Btn_Error1.Enabled = True
                    Btn_Answer1.Enabled = True
                    Btn_Answer2.Enabled = True
                    Btn_Answer3.Enabled = True
                    Btn_Answer4.Enabled = True
                    Btn_Answer5.Enabled = True
                Else
                    Btn_Error1.Enabled = False
                    Btn_Answer1.Enabled = False
                    Btn_Answer2.Enabled = False
                    Btn_Answer3.Enabled = False
                    Btn_Answer4.Enabled = False
                    Btn_Answer5.Enabled = False

                End If

            End If

        End If

    End Sub

    Private Sub Timer_Campana_Tick(sender As Object, e As EventArgs) Handles Timer_Campana.Tick
        ' Tick order is Timer_Completado, then Timer_Campana, then Timer_Termina. Stopping this
        ' timer makes its bell play only once per start. Background mode returns at once, so the
        ' next timer can start while the sound is still playing.
        My.Computer.Audio.Play(My.Resources.campana2_ronda, AudioPlayMode.Background)
        Timer_Termina.Start()

        Timer_Campana.Stop()
    End Sub

    ''' <summary>
    ''' This handler never stops its own timer, so the bell repeats on each tick until other code
    ''' stops Error3_Campana.
    ''' </summary>
    Private Sub Error3_Campana_Tick(sender As Object, e As EventArgs) Handles Error3_Campana.Tick
        My.Computer.Audio.Play(My.Resources.campana_ronda, AudioPlayMode.Background)

    End Sub

    Private Sub Timer_Completado_Tick(sender As Object, e As EventArgs) Handles Timer_Completado.Tick
        My.Computer.Audio.Play(My.Resources.respuesta, AudioPlayMode.Background)
        ' Timer_Completado does not stop itself. It keeps ticking until Timer_Termina stops it.
        Timer_Campana.Start()
    End Sub

    Private Sub Timer_Termina_Tick(sender As Object, e As EventArgs) Handles Timer_Termina.Tick
        My.Computer.Audio.Play(My.Resources.termina, AudioPlayMode.Background)
        ' Ends the whole sound chain, including Timer_Win_Off, and starts the overlay flash in
        ' Timer_Win.
        Timer_Win.Start()
        Timer_Campana.Stop()
        Timer_Completado.Stop()
        Timer_Termina.Stop()
        Timer_Win_Off.Stop()
    End Sub

    Private Sub Btn_Plus_Click(sender As Object, e As EventArgs) Handles Btn_Plus.Click

        Form5.Show()
    End Sub
    ''' <summary>
    ''' Writes the current time into Form5's date label. Timer1 calls this on every tick.
    ''' </summary>
    Public Sub actualizarTiempo()
        Form5.Label_Fecha.Text = DateTime.Now
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        actualizarTiempo()
        ' Once the current time is past the saved deadline, this form hides, Form5 opens, and the
        ' check stops, so the switch happens only once.
        If (DateTime.Now > My.Settings.fechaCaducidad) Then
            Me.Hide()
            Form5.Show()
            Timer1.Stop()

        End If
    End Sub

    Private Sub Timer_Win_Tick(sender As Object, e As EventArgs) Handles Timer_Win.Tick
        ' Timer_Win shows Form1.Tapa_Win, and Timer_Win_Off then hides it and stops Timer_Win, so
        ' the overlay appears and disappears on each start.
        Form1.Tapa_Win.Visible = True
        Timer_Win_Off.Start()
    End Sub

    Private Sub Timer_Win_Off_Tick(sender As Object, e As EventArgs) Handles Timer_Win_Off.Tick
        Timer_Win.Stop()
        Form1.Tapa_Win.Visible = False
    End Sub

    Private Sub Timer_Resize_Tick(sender As Object, e As EventArgs) Handles Timer_Resize1.Tick
        ' Each tick moves 5 pixels from the cover to both option boxes, so the total height stays
        ' the same. For example, a cover 20 high takes four ticks, the boxes grow by 20, and the
        ' timer stops when the cover reaches 0.
        If Form1.Tapa1.Height <> 0 Then
            Form1.Tapa1.Height = Form1.Tapa1.Height - 5
            Form1.Box_Opc1.Height = Form1.Box_Opc1.Height + 5
            Form1.Box_Opc1_Value.Height = Form1.Box_Opc1_Value.Height + 5
            If Form1.Tapa1.Height = 0 Then
                Timer_Resize1.Stop()
            End If
        End If
    End Sub

    Private Sub Timer_Resize2_Tick(sender As Object, e As EventArgs) Handles Timer_Resize2.Tick
        ' Same stepping as Timer_Resize1, applied to option 2.
        If Form1.Tapa2.Height <> 0 Then
            Form1.Tapa2.Height = Form1.Tapa2.Height - 5
            Form1.Box_Opc2.Height = Form1.Box_Opc2.Height + 5
            Form1.Box_Opc2_Value.Height = Form1.Box_Opc2_Value.Height + 5
            If Form1.Tapa2.Height = 0 Then
                Timer_Resize2.Stop()
            End If
        End If
    End Sub

    Private Sub Timer_Resize3_Tick(sender As Object, e As EventArgs) Handles Timer_Resize3.Tick
        ' Same stepping as Timer_Resize1, applied to option 3.
        If Form1.Tapa3.Height <> 0 Then
            Form1.Tapa3.Height = Form1.Tapa3.Height - 5
            Form1.Box_Opc3.Height = Form1.Box_Opc3.Height + 5
            Form1.Box_Opc3_Value.Height = Form1.Box_Opc3_Value.Height + 5
            If Form1.Tapa3.Height = 0 Then
                Timer_Resize3.Stop()
            End If
        End If
    End Sub

    Private Sub Timer_Resize4_Tick(sender As Object, e As EventArgs) Handles Timer_Resize4.Tick
        ' Same stepping as Timer_Resize1, applied to option 4.
        If Form1.Tapa4.Height <> 0 Then
            Form1.Tapa4.Height = Form1.Tapa4.Height - 5
            Form1.Box_Opc4.Height = Form1.Box_Opc4.Height + 5
            Form1.Box_Opc4_Value.Height = Form1.Box_Opc4_Value.Height + 5
            If Form1.Tapa4.Height = 0 Then
                Timer_Resize4.Stop()
            End If
        End If
    End Sub

    Private Sub Timer_Resize5_Tick(sender As Object, e As EventArgs) Handles Timer_Resize5.Tick
        ' Same stepping as Timer_Resize1, applied to option 5.
        If Form1.Tapa5.Height <> 0 Then
            Form1.Tapa5.Height = Form1.Tapa5.Height - 5
            Form1.Box_Opc5.Height = Form1.Box_Opc5.Height + 5
            Form1.Box_Opc5_Value.Height = Form1.Box_Opc5_Value.Height + 5
            If Form1.Tapa5.Height = 0 Then
                Timer_Resize5.Stop()
            End If
        End If
    End Sub
End Class
