Imports _100_Mexicanos
Imports _100_Mexicanos.My

''' <summary>
''' Each test first goes through Abrir, so the panel is open and the trial greeting is gone.
''' </summary>
Public Class SideTests
    Private ReadOnly Property Panel As Form4
        Get
            Return MyProject.Forms.Form4
        End Get
    End Property

    <Fact>
    Public Sub Sounds_play_silently_and_laughs_rotate_through_five_clips()
        Run(Sub()
                Abrir()
                ' Risas starts at 0 so that the rotation is checked from a known point.
                MySettings.Default.Risas = 0
                Panel.Btn_Aplausos.PerformClick()
                Dim vistos As New List(Of Integer)
                For i As Integer = 1 To 5
                    Panel.Btn_Risas.PerformClick()
                    ' Reload reads back the stored settings, so each value seen is one the click
                    ' saved, not only one held in memory.
                    MySettings.Default.Reload()
                    vistos.Add(MySettings.Default.Risas)
                Next
                ' From 0 the counter goes 1, 2, 3, 4 and wraps to 0 on the fifth click: five clips
                ' in turn.
                Assert.Equal({1, 2, 3, 4, 0}, vistos)
            End Sub)
    End Sub

    <Fact>
    Public Sub Score_window_opens_with_names_and_saved_totals()
        Run(Sub()
                Abrir()
                ' The names and totals are set before the score window opens, which shows the
                ' totals as text.
                MySettings.Default.Equipo1_Name = "Rojos"
                MySettings.Default.Equipo2_Name = "Azules"
                MySettings.Default.Total_Left = 30
                MySettings.Default.Total_Right = 20
                Panel.Btn_Puntaje.PerformClick()
                Dim f = MyProject.Forms.Form3
                Assert.True(f.Visible)
                Assert.Equal({"Rojos", "Azules", "30", "20"}, {f.Label_EquipoRojo.Text, f.Label_EquipoAzul.Text, f.Box_Puntaje_Rojo.Text, f.Box_Puntaje_Azul.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_no_closes_the_dialog_and_yes_ends_the_program()
        Run(Sub()
                Abrir()
                Panel.Btn_Salir.PerformClick()
                ' No closes only the exit dialog; both game windows stay open.
                MyProject.Forms.Form_Salir.Btn_No.PerformClick()
                Assert.False(Abierto(Of Form_Salir)())
                Assert.True(Panel.Visible And MyProject.Forms.Form1.Visible)
                Panel.Btn_Salir.PerformClick()
                MyProject.Forms.Form_Salir.Btn_Si.PerformClick()
                ' Yes closes every form, and Hasta pumps messages until none is open.
                Hasta(Function() Application.OpenForms.Count = 0)
                Assert.Equal(0, Application.OpenForms.Count)
                ' Ending the program ends this thread's message loop, so Run starts a new UI
                ' thread for the next test.
                HiloTerminado = True
            End Sub)
    End Sub

    <Fact>
    Public Sub About_shows_the_expiry_and_refuses_wrong_or_empty_serials()
        Run(Sub()
                Abrir()
                ' As after a restart, the settings are read back from what was saved.
                MySettings.Default.Save()
                MySettings.Default.Reload()
                Panel.Btn_Plus.PerformClick()
                Dim f = MyProject.Forms.Form5
                Assert.True(f.Visible)
                ' The expiry shows as CStr of the stored date, and the other label shows today's
                ' date.
                Assert.Equal(CStr(MySettings.Default.fechaCaducidad), f.Label_Caducidad.Text)
                Assert.Equal(Date.Now.Date, CDate(f.Label_Fecha.Text).Date)
                For Each serial In {"ABCD", ""}
                    ' Mensajes is cleared on each pass, so exactly one message box is expected per
                    ' attempt.
                    Mensajes.Clear()
                    f.Box_Serial_Part1.Text = serial
                    f.Box_Serial_Part2.Text = serial
                    f.Box_Serial_Part3.Text = serial
                    f.Box_Serial_Part4.Text = serial
                    f.Btn_Activar.PerformClick()
                    Assert.Equal({"Serial incorrecto"}, Mensajes)
                    ' A wrong serial and empty fields both give the same message and leave the
                    ' product unregistered.
                    Assert.False(MySettings.Default.ProductoRegistrado)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Trial_greets_keeps_its_first_expiry_and_locks_the_panel_once_it_passes()
        Run(Sub()
                Abrir()
                ' PrimerSaludo holds the message from the run's first Abrir, the greeting for a
                ' first start.
                Assert.Equal("Bienvenido a esta versión de Prueba", PrimerSaludo)
                ' The first opening sets the expiry 15 days ahead, between the run's start plus 15
                ' days and now plus 15 days.
                Assert.InRange(PrimeraCaducidad, Inicio.AddDays(15), Date.Now.AddDays(15))
                Assert.True(MySettings.Default.Haingresado)
                ' After the first opening Haingresado is set and later openings greet again with
                ' "Hola nuevamente".
                Assert.StartsWith("Hola nuevamente", Mensajes(0))
                ' Later openings do not move the expiry: it still equals the first one, within a
                ' second.
                Assert.Equal(PrimeraCaducidad, MySettings.Default.fechaCaducidad, TimeSpan.FromSeconds(1))
                ' An earlier expiry, not a later one: the trial is over.
                MySettings.Default.fechaCaducidad = Date.Now.AddSeconds(-1)
                Try
                    ' A tick of Timer1 checks the expiry; once it has passed, the panel hides and
                    ' Form5 shows, and after Form5 closes the panel returns with its game buttons
                    ' locked.
                    Tick(Panel.Timer1)
                    Assert.False(Panel.Visible)
                    Assert.True(MyProject.Forms.Form5.Visible)
                    MyProject.Forms.Form5.Close()
                    Assert.True(Panel.Visible)
                    Assert.False(Panel.Btn_Start.Enabled Or Panel.Btn_Answer1.Enabled Or Panel.Light_Left.Enabled Or Panel.Btn_Forward.Enabled)
                Finally
                    ' The first expiry is restored even if an assertion fails, so later tests are
                    ' not locked out.
                    MySettings.Default.fechaCaducidad = PrimeraCaducidad
                End Try
            End Sub)
    End Sub
End Class
