Imports _100_Mexicanos.My

Public Class BoardTests

    <Fact>
    Public Sub Board_loads_covered_with_the_saved_names()
        Run(Sub()
                Dim f = MyProject.Forms.Form1
                f.Show()
                Assert.Equal("0", f.Box_Head.Text)
                For Each t In {f.Tapa1, f.Tapa2, f.Tapa3, f.Tapa4, f.Tapa5}
                    Assert.Equal(59, t.Height)
                Next
                Assert.Equal(MySettings.Default.Title, f.Label_Title.Text)
                Assert.Equal(MySettings.Default.Equipo1_Name, f.Label_Equipo1_Name.Text)
                Assert.Equal(MySettings.Default.Equipo2_Name, f.Label_Equipo2_Name.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Plus_opens_the_panel_after_the_trial_greeting()
        Run(Sub()
                Abrir()
                Assert.True(MyProject.Forms.Form4.Visible)
                Assert.Equal(1, Mensajes.Count)
            End Sub)
    End Sub
End Class
