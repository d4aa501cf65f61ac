Imports _100_Mexicanos.My

''' <summary>
''' Each body goes through Run, so the forms are created and used on the single UI thread that Ui
''' keeps for the whole run.
''' </summary>
Public Class BoardTests

    <Fact>
    Public Sub Board_loads_covered_with_the_saved_names()
        Run(Sub()
                Dim f = MyProject.Forms.Form1
                f.Show()
                Assert.Equal("0", f.Box_Head.Text)
                For Each t In {f.Tapa1, f.Tapa2, f.Tapa3, f.Tapa4, f.Tapa5}
                    ' 59 is the height of a covered slot, the same value PanelTests expects after
                    ' a reset or a step to another question.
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
                ' Abrir clears Mensajes before pressing "+", so this one entry is the trial
                ' greeting that the closer timer clicked away.
                Assert.Equal(1, Mensajes.Count)
            End Sub)
    End Sub
End Class

Public Class BoardJobsTests

    <Fact>
    Public Sub Score_window_follows_the_totals_awarded_on_the_board()
        Run(Sub()
                Llenar()
                Abrir()
                Dim p = MyProject.Forms.Form4
                p.Btn_Start.PerformClick()
                ' The score window is opened before any points are given, so it has to pick up
                ' later awards while it is open.
                p.Btn_Puntaje.PerformClick()
                p.Light_Left.PerformClick()
                p.Btn_Answer1.PerformClick()
                p.Btn_Left.PerformClick()
                p.Btn_Forward.PerformClick()
                p.Light_Right.PerformClick()
                p.Btn_Answer2.PerformClick()
                p.Btn_Right.PerformClick()
                ' Llenar makes answer 1 worth 40 and answer 2 worth 25; the left team takes 40 on
                ' question 1 and, after Forward, the right team takes 25.
                Assert.Equal({"40", "25"}, {MyProject.Forms.Form3.Box_Puntaje_Rojo.Text, MyProject.Forms.Form3.Box_Puntaje_Azul.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Dragging_the_board_moves_it_by_the_mouse_travel_until_released()
        Run(Sub()
                Abrir()
                Dim f = MyProject.Forms.Form1
                Dim raiz = f.Location
                ' The cursor is moved for real and the protected OnMouseDown, OnMouseMove or
                ' OnMouseUp is called through reflection, with the same point in client
                ' coordinates.
                Dim mover = Sub(tipo As String, x As Integer, y As Integer)
                                Cursor.Position = New Point(x, y)
                                Dim p = f.PointToClient(Cursor.Position)
                                f.GetType().GetMethod("OnMouse" & tipo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
                            End Sub
                mover("Down", raiz.X + 20, raiz.Y + 10)
                mover("Move", raiz.X + 50, raiz.Y + 50)
                ' The press is at +20,+10 and the move at +50,+50, a travel of 30,40, so the form
                ' moves by exactly that amount.
                Assert.Equal(New Point(raiz.X + 30, raiz.Y + 40), f.Location)
                mover("Up", raiz.X + 50, raiz.Y + 50)
                ' After the button is up, a further move must leave the form where it is.
                mover("Move", raiz.X + 90, raiz.Y + 90)
                Assert.Equal(New Point(raiz.X + 30, raiz.Y + 40), f.Location)
            End Sub)
    End Sub
End Class
