' Handles serial activation: the click handler joins four text boxes, compares the result with the
' stored serial and, on first success, saves the parts, sets an expiry one year ahead and reopens
' Form4 with Start enabled. On load, the saved parts are put back and the boxes are locked while
' the serial matches and has not expired. On close, Form4 is shown locked down, except for exit
' and Plus, when the serial does not match and the expiry has passed. Form5, Form4 and Form1 share
' state through My.Settings and their default instances.
Option Compare Text

Public Class Form5

    Private Sub Btn_Activar_Click(sender As Object, e As EventArgs) Handles Btn_Activar.Click

        ' Parts are joined with no separator, so "AB", "CD", "EF", "GH" must equal a stored
        ' "ABCDEFGH".
        Dim Serial_Reconstruido As String = Box_Serial_Part1.Text + Box_Serial_Part2.Text + Box_Serial_Part3.Text + Box_Serial_Part4.Text
        Dim Serial As String = My.Settings.Serial

        ' String.Equals is ordinal and case-sensitive, so Option Compare Text does not relax this
        ' check.
        If Serial_Reconstruido.Equals(Serial) Then ' Checa si el Serial fue ingresado correctamente
            If Not My.Settings.ProductoRegistrado Then ' Si el producto no ha sido registrado, entonces puede activarlo 
                MsgBox("Producto registrado correctamente", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Correcto")
                My.Settings.Serial_Part1 = Box_Serial_Part1.Text
                My.Settings.Serial_Part2 = Box_Serial_Part2.Text
                My.Settings.Serial_Part3 = Box_Serial_Part3.Text
                My.Settings.Serial_Part4 = Box_Serial_Part4.Text
                ' The expiry is 365 days from this exact moment, time of day included, and the
                ' Load and Closed handlers compare against it.
                My.Settings.fechaCaducidad = Date.Now.AddDays(365)
                My.Settings.ProductoRegistrado = True
                ' Save persists the parts, expiry and flag, so the next Load finds them and locks
                ' the boxes.
                My.Settings.Save() ' Y se guarda el Serial
                ' Closing raises Form5_Closed, but the parts now match the serial, so its
                ' lock-down branch is skipped.
                Me.Close()
                Form4.Btn_Start.Enabled = True
                Form4.Show()
                ' Leaving here keeps the button reset below for the wrong-serial path only.
                Exit Sub
            Else
                ' A correct serial with ProductoRegistrado already True stops here, leaving Form4
                ' untouched.
                MsgBox("Este serial ya fue usado", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If
        Else
            MsgBox("Serial incorrecto", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Error")
        End If

        ' Si se ingreso mal el serial, se deshabilitan los botones y se vuelven habilitar,
        ' como si fuera la primera pregunta de nuevo 

        Form4.Btn_Answer1.Enabled = False
        Form4.Btn_Answer2.Enabled = False
        Form4.Btn_Answer3.Enabled = False
        Form4.Btn_Answer4.Enabled = False
        Form4.Btn_Answer5.Enabled = False
        Form4.Btn_Right.Enabled = False
        Form4.Btn_Left.Enabled = False
        Form4.Btn_Back.Enabled = False
        Form4.Btn_Forward.Enabled = False
        Form4.Light_Left.Enabled = False
        Form4.Light_Right.Enabled = False

        If Form1.Box_Head.Text = "0" Then
            Form4.Btn_Right.Enabled = False
            Form4.Btn_Left.Enabled = False
        End If

        If Not Form4.Light_Left.Enabled Or Not Form4.Light_Right.Enabled Then
            Form4.Btn_Error1.Enabled = True
        Else
            Form4.Btn_Error1.Enabled = False
        End If

        ' This final check decides Btn_Error1 and the answer buttons from the green lights on
        ' Form1 and overrides the value set just above.
        If Form1.Foco_Verde_Izquierda.Visible Or Form1.Foco_Verde_Derecha.Visible Then
            Form4.Btn_Error1.Enabled = True
            Form4.Btn_Answer1.Enabled = True
            Form4.Btn_Answer2.Enabled = True
            Form4.Btn_Answer3.Enabled = True
            Form4.Btn_Answer4.Enabled = True
            Form4.Btn_Answer5.Enabled = True
        Else
            Form4.Btn_Error1.Enabled = False
            Form4.Btn_Answer1.Enabled = False
            Form4.Btn_Answer2.Enabled = False
            Form4.Btn_Answer3.Enabled = False
            Form4.Btn_Answer4.Enabled = False
            Form4.Btn_Answer5.Enabled = False
        End If

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Box_Serial_Part1.Text = My.Settings.Serial_Part1
        Box_Serial_Part2.Text = My.Settings.Serial_Part2
        Box_Serial_Part3.Text = My.Settings.Serial_Part3
        Box_Serial_Part4.Text = My.Settings.Serial_Part4

        ' The stored date is turned into text implicitly, so its format follows the current
        ' culture.
        Label_Caducidad.Text = My.Settings.fechaCaducidad

        ' Si el producto ya se registro satisfactoriamente y no ha caducido
        If (Box_Serial_Part1.Text + Box_Serial_Part2.Text + Box_Serial_Part3.Text + Box_Serial_Part4.Text).Equals(My.Settings.Serial) And
           Date.Now < My.Settings.fechaCaducidad Then

            Box_Serial_Part1.Enabled = False
            Box_Serial_Part2.Enabled = False
            Box_Serial_Part3.Enabled = False
            Box_Serial_Part4.Enabled = False
            Btn_Activar.Enabled = False
        Else
            ' An expired or non-matching state reopens entry so a serial can be typed again.
            Box_Serial_Part1.Enabled = True
            Box_Serial_Part2.Enabled = True
            Box_Serial_Part3.Enabled = True
            Box_Serial_Part4.Enabled = True
            Btn_Activar.Enabled = True
        End If

    End Sub

    Private Sub Form5_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' This runs on every close; the lock-down needs both a non-matching serial and a reached
        ' expiry.
        If Not (Box_Serial_Part1.Text + Box_Serial_Part2.Text + Box_Serial_Part3.Text + Box_Serial_Part4.Text).Equals(My.Settings.Serial) And
           Date.Now >= My.Settings.fechaCaducidad Then ' Si entra a esta condicion, ya cayo en el periodo de prueba, 
            Form4.Show()                                    'o en el periodo de caducidad
            Form4.Btn_Answer1.Enabled = False
            Form4.Btn_Answer2.Enabled = False
            Form4.Btn_Answer3.Enabled = False
            Form4.Btn_Answer4.Enabled = False
            Form4.Btn_Answer5.Enabled = False
            Form4.Btn_Right.Enabled = False
            Form4.Btn_Left.Enabled = False
            Form4.Btn_Back.Enabled = False
            Form4.Btn_Forward.Enabled = False
            Form4.Light_Left.Enabled = False
            Form4.Light_Right.Enabled = False
            ' Start is disabled while Exit and Plus stay enabled, leaving these as the only active
            ' actions.
            Form4.Btn_Start.Enabled = False
            Form4.Btn_Salir.Enabled = True
            Form4.Btn_Plus.Enabled = True
        End If

    End Sub

End Class
