' Reveals the second answer of the current question on the main board and settles its points. A
' click may first pass the green turn light to the other side. It then copies that answer's text
' and points from the saved settings onto Form1 and adds the points to the pot in Box_Head.
' Scores, the pot, the turn counter and the count of awarded pots are kept in My.Settings and
' saved after each change, so Form1 reads the same values and they persist between runs. Robo then
' decides whether the pot goes at once to the side whose green light is on, or only after all five
' answer boxes have been filled. Under Option Compare Text, string comparisons ignore letter case,
' so the question label matches its setting whatever its capitals.
Option Compare Text

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the reveal in a fixed order: a possible turn switch, then the button is disabled, then
    ''' the board is filled and the pot grows, then a sound plays, then Turno goes up, and finally
    ''' the pot may be awarded.
    ''' </summary>
    Private Sub Btn_Answer2_Click(sender As Object, e As EventArgs) Handles Btn_Answer2.Click
        ' Timer_Resize2 is started before any check, so it runs on every click whatever branch
        ' follows.
        Timer_Resize2.Start()
        ' The light moves only when Turno is 2 and at least one of answers three to five has
        ' already been revealed, meaning its button is disabled. Turno is read here before it is
        ' raised further down, so this test sees the value left by earlier clicks. The right side
        ' is tested first, so if both lights were on, only the right one is cleared.
        If My.Settings.Turno = 2 And Form1.Foco_Verde_Derecha.Visible = True And (Btn_Answer3.Enabled = False Or Btn_Answer4.Enabled = False Or Btn_Answer5.Enabled = False) Then
            Form1.Foco_Verde_Derecha.Visible = False
            Form1.Foco_Verde_Izquierda.Visible = True
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background) 'Arranca la cancion
        ElseIf My.Settings.Turno = 2 And Form1.Foco_Verde_Izquierda.Visible = True And (Btn_Answer3.Enabled = False Or Btn_Answer4.Enabled = False Or Btn_Answer5.Enabled = False) Then
            Form1.Foco_Verde_Derecha.Visible = True
            Form1.Foco_Verde_Izquierda.Visible = False
            My.Computer.Audio.Play(My.Resources.triangulo, AudioPlayMode.Background) 'Arranca la cancion
        Else

        End If
        ' The button is disabled before scoring, so a second click cannot add this answer's points
        ' to the pot again. The turn test above relies on other answer buttons being disabled in
        ' the same way.
        Btn_Answer2.Enabled = False
        ' Finds which of the twenty stored questions is on screen by comparing the label with each
        ' setting in order. The first match wins, so two settings with the same text always use
        ' the earlier one's answer. A label that matches none leaves the board and the pot
        ' unchanged.
        If Label_Pregunta.Text = My.Settings.Pregunta1 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta1_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta1_Rta2_Ptos
            ' Val reads the leading number of each text and gives 0 for text that is not numeric.
            ' For example, a pot of "25" plus points of "30" gives 55, and an empty pot box counts
            ' as 0.
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta1_Rta2_Ptos) 'El + suma los valores como numeros
            ' The new pot is saved to settings first and then written back to Box_Head from there,
            ' so the board shows the saved value.
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta2 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta2_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta2_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta2_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta3 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta3_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta3_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta3_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta4 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta4_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta4_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta4_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta5 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta5_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta5_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta5_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta6 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta6_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta6_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta6_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta7 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta7_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta7_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta7_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta8 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta8_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta8_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta8_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta9 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta9_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta9_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta9_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta10 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta10_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta10_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta10_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta11 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta11_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta11_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta11_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta12 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta12_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta12_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta12_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta13 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta13_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta13_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta13_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta14 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta14_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta14_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta14_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta15 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta15_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta15_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta15_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta16 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta16_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta16_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta16_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta17 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta17_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta17_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta17_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta18 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta18_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta18_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta18_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta19 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta19_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta19_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta19_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        ElseIf Label_Pregunta.Text = My.Settings.Pregunta20 Then
            Form1.Box_Opc2.Text = My.Settings.Pregunta20_Rta2
            Form1.Box_Opc2_Value.Text = My.Settings.Pregunta20_Rta2_Ptos
            Suma = Val(Form1.Box_Head.Text) + Val(My.Settings.Pregunta20_Rta2_Ptos) 'El + suma los valores como numeros
            My.Settings.Total_Head = Suma
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
        Else
        End If
        ' After a team has already been given points during a steal, revealing only plays the miss
        ' sound and blanks the pot on the board and in Total_Head.
        If My.Settings.Puntos_Asignados > 0 And My.Settings.Robo = 2 Then
            Form1.Box_Head.Text = "0"
            My.Settings.Total_Head = 0
            My.Computer.Audio.Play(My.Resources.respuesta_wawawa, AudioPlayMode.Background) 'Arranca la cancion
        Else
            ' In every other case both side buttons are enabled again and the normal answer sound
            ' plays.
            Btn_Left.Enabled = True
            Btn_Right.Enabled = True
            My.Computer.Audio.Play(My.Resources.respuesta, AudioPlayMode.Background) 'Arranca la cancion
        End If
        ' Turno goes up by one on every click of this button, whether or not a question matched.
        ' The turn test at the top of later clicks sees this new value.
        My.Settings.Turno = My.Settings.Turno + 1
        My.Settings.Save()
        ' With Robo 2 the pot goes straight to the side whose light is on, and the left side is
        ' tested first.
        If My.Settings.Robo = 2 And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            ' Both side buttons are disabled so the same pot cannot also be given by hand.
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' For example, Total_Left 120 and a pot of "55" give 175, which is saved and then
            ' shown in Box_Left.
            My.Settings.Total_Left = (My.Settings.Total_Left + Val(Form1.Box_Head.Text))
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            ' The pot is zeroed in settings and on the board only after it has been added, because
            ' the sum reads Box_Head.
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' Counts this award. In Robo 2, a count above zero sends later reveals to the miss
            ' branch above.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            ' Timer_Completado starts only after the pot has been moved, zeroed and saved.
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 2 And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' The pot is added to Total_Right, saved and shown in Box_Right, then cleared exactly
            ' as on the left.
            My.Settings.Total_Right = (My.Settings.Total_Right + Val(Form1.Box_Head.Text))
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 1 And (Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Derecha.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' The right total grows by the Val of the pot, so a pot of "40" on a total of 0 leaves
            ' 40 in Box_Right.
            My.Settings.Total_Right = (My.Settings.Total_Right + Val(Form1.Box_Head.Text))
            My.Settings.Save()
            Form1.Box_Right.Text = My.Settings.Total_Right
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            ' The award is counted here as well, although only Robo 2 reads the count in this
            ' handler.
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            Timer_Completado.Start()
        ElseIf My.Settings.Robo = 1 And (Form1.Box_Opc1.Text <> "1" And Form1.Box_Opc2.Text <> "2" And Form1.Box_Opc3.Text <> "3" And Form1.Box_Opc4.Text <> "4" And Form1.Box_Opc5.Text <> "5") And Form1.Foco_Verde_Izquierda.Visible = True And Val(Form1.Box_Head.Text <> 0) Then
            Btn_Right.Enabled = False
            Btn_Left.Enabled = False
            ' The pot moves into Total_Left, then is zeroed and saved in the same order as the
            ' other award branches.
            My.Settings.Total_Left = (My.Settings.Total_Left + Val(Form1.Box_Head.Text))
            My.Settings.Save()
            Form1.Box_Left.Text = My.Settings.Total_Left
            My.Settings.Total_Head = 0
            My.Settings.Save()
            Form1.Box_Head.Text = My.Settings.Total_Head
            My.Settings.Puntos_Asignados = My.Settings.Puntos_Asignados + 1
            My.Settings.Save()
            ' If none of the four award branches applies, the pot stays on the board for a later
            ' reveal or a manual award with the side buttons.
            Timer_Completado.Start()
        Else
        End If
    End Sub

End Class
