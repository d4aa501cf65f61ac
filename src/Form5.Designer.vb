<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Box_Serial_Part1 = New System.Windows.Forms.TextBox()
        Me.Box_Serial_Part2 = New System.Windows.Forms.TextBox()
        Me.Box_Serial_Part3 = New System.Windows.Forms.TextBox()
        Me.Box_Serial_Part4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Btn_Activar = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_Fecha = New System.Windows.Forms.Label()
        Me.Label_Caducidad = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global._100_Mexicanos.My.Resources.Resources.Portada_Cuadrada_Perfil
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(15, 146)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(203, 167)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoEllipsis = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Klavika Bd", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(516, 43)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "100 Mexicanos Dijeron"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(516, 98)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Software de código abierto para Windows desarrollado por el Lic. Carlos Ruiz Tapi" &
    "a con Visual Studio .NET como una versión electrónica del popular Show de TV Est" &
    "adounidense ""Family Feud""."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(237, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(291, 216)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Klavika Bd", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.Location = New System.Drawing.Point(12, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Carlos Ruiz Tapia"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Klavika Bd", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Location = New System.Drawing.Point(12, 339)
        Me.Label5.MaximumSize = New System.Drawing.Size(219, 23)
        Me.Label5.MinimumSize = New System.Drawing.Size(219, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 23)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "carlos.ruiz@correo.example"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoEllipsis = True
        Me.Label6.Enabled = False
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Klavika Bd", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Location = New System.Drawing.Point(251, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "v 2.1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Serial_Part1
        '
        Me.Box_Serial_Part1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Serial_Part1.Location = New System.Drawing.Point(95, 401)
        Me.Box_Serial_Part1.MaxLength = 4
        Me.Box_Serial_Part1.Name = "Box_Serial_Part1"
        Me.Box_Serial_Part1.Size = New System.Drawing.Size(73, 26)
        Me.Box_Serial_Part1.TabIndex = 7
        Me.Box_Serial_Part1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box_Serial_Part2
        '
        Me.Box_Serial_Part2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Serial_Part2.Location = New System.Drawing.Point(186, 401)
        Me.Box_Serial_Part2.MaxLength = 4
        Me.Box_Serial_Part2.Name = "Box_Serial_Part2"
        Me.Box_Serial_Part2.Size = New System.Drawing.Size(73, 26)
        Me.Box_Serial_Part2.TabIndex = 8
        Me.Box_Serial_Part2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box_Serial_Part3
        '
        Me.Box_Serial_Part3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Serial_Part3.Location = New System.Drawing.Point(279, 401)
        Me.Box_Serial_Part3.MaxLength = 4
        Me.Box_Serial_Part3.Name = "Box_Serial_Part3"
        Me.Box_Serial_Part3.Size = New System.Drawing.Size(73, 26)
        Me.Box_Serial_Part3.TabIndex = 9
        Me.Box_Serial_Part3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box_Serial_Part4
        '
        Me.Box_Serial_Part4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Serial_Part4.Location = New System.Drawing.Point(372, 401)
        Me.Box_Serial_Part4.MaxLength = 4
        Me.Box_Serial_Part4.Name = "Box_Serial_Part4"
        Me.Box_Serial_Part4.Size = New System.Drawing.Size(73, 26)
        Me.Box_Serial_Part4.TabIndex = 10
        Me.Box_Serial_Part4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(170, 404)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(262, 404)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 20)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(354, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 20)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "-"
        '
        'Btn_Activar
        '
        Me.Btn_Activar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Activar.Location = New System.Drawing.Point(224, 461)
        Me.Btn_Activar.Name = "Btn_Activar"
        Me.Btn_Activar.Size = New System.Drawing.Size(86, 32)
        Me.Btn_Activar.TabIndex = 14
        Me.Btn_Activar.Text = "Activar"
        Me.Btn_Activar.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(91, 378)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Serial"
        '
        'Label_Fecha
        '
        Me.Label_Fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Fecha.Location = New System.Drawing.Point(26, 49)
        Me.Label_Fecha.Name = "Label_Fecha"
        Me.Label_Fecha.Size = New System.Drawing.Size(502, 20)
        Me.Label_Fecha.TabIndex = 16
        Me.Label_Fecha.Text = "Fecha Actual"
        Me.Label_Fecha.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_Fecha.Visible = False
        '
        'Label_Caducidad
        '
        Me.Label_Caducidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caducidad.Location = New System.Drawing.Point(276, 438)
        Me.Label_Caducidad.Name = "Label_Caducidad"
        Me.Label_Caducidad.Size = New System.Drawing.Size(204, 20)
        Me.Label_Caducidad.TabIndex = 17
        Me.Label_Caducidad.Text = "Fecha de Caducidad"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(72, 438)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(198, 20)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Su juego estará activo hasta:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(540, 505)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label_Caducidad)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Btn_Activar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Box_Serial_Part4)
        Me.Controls.Add(Me.Box_Serial_Part3)
        Me.Controls.Add(Me.Box_Serial_Part2)
        Me.Controls.Add(Me.Box_Serial_Part1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label_Fecha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "100 Mexicanos Dijeron | Creador"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Box_Serial_Part1 As TextBox
    Friend WithEvents Box_Serial_Part2 As TextBox
    Friend WithEvents Box_Serial_Part3 As TextBox
    Friend WithEvents Box_Serial_Part4 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Btn_Activar As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Label_Fecha As Label
    Friend WithEvents Label_Caducidad As Label
    Friend WithEvents Label11 As Label
End Class
