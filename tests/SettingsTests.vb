Imports _100_Mexicanos.My

''' <summary>
''' These tests open the question editor from the panel; it locks the panel until it is saved or
''' closed.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub Settings_window_stores_two_questions_names_and_points_then_the_game_plays_them()
        Run(Sub()
                Abrir()
                Dim p = MyProject.Forms.Form4
                Dim b = MyProject.Forms.Form1
                p.Btn_Configuracion.PerformClick()
                Dim f = MyProject.Forms.Form2
                Assert.False(p.Enabled)
                Assert.True(f.Visible)
                f.Box_Title.Text = "Gran final"
                f.Box_Equipo1_Name.Text = "Rojos"
                f.Box_Equipo2_Name.Text = "Azules"
                f.Box_Pregunta.Text = "¿Fruta roja?"
                f.Box_Rta1.Text = "Manzana"
                f.Box_Rta1_Ptos.Text = "33"
                ' Moving to question 2 loads that question's stored values into the boxes.
                f.Box_Numero.Value = 2
                Assert.Equal(MySettings.Default.Pregunta2_Rta1, f.Box_Rta1.Text)
                f.Box_Pregunta.Text = "¿Animal de granja?"
                f.Box_Rta1.Text = "Vaca"
                f.Box_Rta1_Ptos.Value = 50
                f.Box_Rta5.Text = "Pato"
                f.Box_Rta5_Ptos.Text = "5"
                f.Box_Numero.Value = 1
                ' Going back to question 1 shows its edits again, so edits are kept for each
                ' question before they are saved.
                Assert.Equal({"¿Fruta roja?", "Manzana", "33"}, {f.Box_Pregunta.Text, f.Box_Rta1.Text, CStr(f.Box_Rta1_Ptos.Value)})
                ' Guardar stores both edited questions, the title and the team names, updates the
                ' board labels and unlocks the panel.
                f.Btn_Guardar.PerformClick()
                Dim s = MySettings.Default
                Assert.Equal({"Gran final", "Rojos", "Azules", "¿Fruta roja?", "¿Animal de granja?", "Vaca", "Pato"}, {s.Title, s.Equipo1_Name, s.Equipo2_Name, s.Pregunta1, s.Pregunta2, s.Pregunta2_Rta1, s.Pregunta2_Rta5})
                Assert.Equal({33, 50, 5}, {s.Pregunta1_Rta1_Ptos, s.Pregunta2_Rta1_Ptos, s.Pregunta2_Rta5_Ptos})
                Assert.Equal({"Gran final", "Rojos", "Azules"}, {b.Label_Title.Text, b.Label_Equipo1_Name.Text, b.Label_Equipo2_Name.Text})
                Assert.True(p.Enabled)
                p.Btn_Start.PerformClick()
                p.Light_Left.PerformClick()
                p.Btn_Answer1.PerformClick()
                ' The game then plays the saved text and points for answer 1 of question 1.
                Assert.Equal({"Manzana", "33"}, {b.Box_Opc1.Text, b.Box_Opc1_Value.Text})
                p.Btn_Forward.PerformClick()
                p.Light_Left.PerformClick()
                p.Btn_Answer5.PerformClick()
                ' Only answer 5, worth 5, is out on question 2, so the pot is 5.
                Assert.Equal({"¿Animal de granja?", "Pato", "5", "5"}, {p.Label_Pregunta.Text, b.Box_Opc5.Text, b.Box_Opc5_Value.Text, b.Box_Head.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_settings_window_unlocks_the_panel_and_keeps_the_settings()
        Run(Sub()
                Abrir()
                Dim antes = MySettings.Default.Title
                MyProject.Forms.Form4.Btn_Configuracion.PerformClick()
                MyProject.Forms.Form2.Box_Title.Text = "Otro"
                ' Closing without Guardar unlocks the panel but keeps the title as it was saved.
                MyProject.Forms.Form2.Close()
                Assert.True(MyProject.Forms.Form4.Enabled)
                Assert.Equal(antes, MySettings.Default.Title)
            End Sub)
    End Sub
End Class
