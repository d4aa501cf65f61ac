<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.Box_Title = New System.Windows.Forms.TextBox()
        Me.Label_Equipo1_Name = New System.Windows.Forms.Label()
        Me.Box_Equipo1_Name = New System.Windows.Forms.TextBox()
        Me.Label_Equipo2_Name = New System.Windows.Forms.Label()
        Me.Box_Equipo2_Name = New System.Windows.Forms.TextBox()
        Me.Label_Numero = New System.Windows.Forms.Label()
        Me.Box_Numero = New System.Windows.Forms.NumericUpDown()
        Me.Label_Ptos = New System.Windows.Forms.Label()
        Me.Label_Pregunta = New System.Windows.Forms.Label()
        Me.Box_Pregunta = New System.Windows.Forms.TextBox()
        Me.Label_Rta1 = New System.Windows.Forms.Label()
        Me.Box_Rta1 = New System.Windows.Forms.TextBox()
        Me.Box_Rta1_Ptos = New System.Windows.Forms.NumericUpDown()
        Me.Label_Rta2 = New System.Windows.Forms.Label()
        Me.Box_Rta2 = New System.Windows.Forms.TextBox()
        Me.Box_Rta2_Ptos = New System.Windows.Forms.NumericUpDown()
        Me.Label_Rta3 = New System.Windows.Forms.Label()
        Me.Box_Rta3 = New System.Windows.Forms.TextBox()
        Me.Box_Rta3_Ptos = New System.Windows.Forms.NumericUpDown()
        Me.Label_Rta4 = New System.Windows.Forms.Label()
        Me.Box_Rta4 = New System.Windows.Forms.TextBox()
        Me.Box_Rta4_Ptos = New System.Windows.Forms.NumericUpDown()
        Me.Label_Rta5 = New System.Windows.Forms.Label()
        Me.Box_Rta5 = New System.Windows.Forms.TextBox()
        Me.Box_Rta5_Ptos = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Guardar = New System.Windows.Forms.Button()
        CType(Me.Box_Numero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Rta1_Ptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Rta2_Ptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Rta3_Ptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Rta4_Ptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Rta5_Ptos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Title
        '
        Me.Label_Title.AutoSize = True
        Me.Label_Title.Location = New System.Drawing.Point(12, 15)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.TabIndex = 0
        Me.Label_Title.Text = "Título"
        '
        'Box_Title
        '
        Me.Box_Title.Location = New System.Drawing.Point(130, 12)
        Me.Box_Title.Name = "Box_Title"
        Me.Box_Title.Size = New System.Drawing.Size(400, 20)
        Me.Box_Title.TabIndex = 1
        '
        'Label_Equipo1_Name
        '
        Me.Label_Equipo1_Name.AutoSize = True
        Me.Label_Equipo1_Name.Location = New System.Drawing.Point(12, 45)
        Me.Label_Equipo1_Name.Name = "Label_Equipo1_Name"
        Me.Label_Equipo1_Name.TabIndex = 2
        Me.Label_Equipo1_Name.Text = "Equipo 1"
        '
        'Box_Equipo1_Name
        '
        Me.Box_Equipo1_Name.Location = New System.Drawing.Point(130, 42)
        Me.Box_Equipo1_Name.Name = "Box_Equipo1_Name"
        Me.Box_Equipo1_Name.Size = New System.Drawing.Size(400, 20)
        Me.Box_Equipo1_Name.TabIndex = 3
        '
        'Label_Equipo2_Name
        '
        Me.Label_Equipo2_Name.AutoSize = True
        Me.Label_Equipo2_Name.Location = New System.Drawing.Point(12, 75)
        Me.Label_Equipo2_Name.Name = "Label_Equipo2_Name"
        Me.Label_Equipo2_Name.TabIndex = 4
        Me.Label_Equipo2_Name.Text = "Equipo 2"
        '
        'Box_Equipo2_Name
        '
        Me.Box_Equipo2_Name.Location = New System.Drawing.Point(130, 72)
        Me.Box_Equipo2_Name.Name = "Box_Equipo2_Name"
        Me.Box_Equipo2_Name.Size = New System.Drawing.Size(400, 20)
        Me.Box_Equipo2_Name.TabIndex = 5
        '
        'Label_Numero
        '
        Me.Label_Numero.AutoSize = True
        Me.Label_Numero.Location = New System.Drawing.Point(12, 115)
        Me.Label_Numero.Name = "Label_Numero"
        Me.Label_Numero.TabIndex = 6
        Me.Label_Numero.Text = "Pregunta número"
        '
        'Box_Numero
        '
        Me.Box_Numero.Location = New System.Drawing.Point(130, 112)
        Me.Box_Numero.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Box_Numero.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Box_Numero.Name = "Box_Numero"
        Me.Box_Numero.Size = New System.Drawing.Size(70, 20)
        Me.Box_Numero.TabIndex = 7
        '
        'Label_Ptos
        '
        Me.Label_Ptos.AutoSize = True
        Me.Label_Ptos.Location = New System.Drawing.Point(460, 115)
        Me.Label_Ptos.Name = "Label_Ptos"
        Me.Label_Ptos.TabIndex = 8
        Me.Label_Ptos.Text = "Puntos"
        '
        'Label_Pregunta
        '
        Me.Label_Pregunta.AutoSize = True
        Me.Label_Pregunta.Location = New System.Drawing.Point(12, 145)
        Me.Label_Pregunta.Name = "Label_Pregunta"
        Me.Label_Pregunta.TabIndex = 9
        Me.Label_Pregunta.Text = "Pregunta"
        '
        'Box_Pregunta
        '
        Me.Box_Pregunta.Location = New System.Drawing.Point(130, 142)
        Me.Box_Pregunta.Name = "Box_Pregunta"
        Me.Box_Pregunta.Size = New System.Drawing.Size(400, 20)
        Me.Box_Pregunta.TabIndex = 10
        '
        'Label_Rta1
        '
        Me.Label_Rta1.AutoSize = True
        Me.Label_Rta1.Location = New System.Drawing.Point(12, 175)
        Me.Label_Rta1.Name = "Label_Rta1"
        Me.Label_Rta1.TabIndex = 11
        Me.Label_Rta1.Text = "Respuesta 1"
        '
        'Box_Rta1
        '
        Me.Box_Rta1.Location = New System.Drawing.Point(130, 172)
        Me.Box_Rta1.Name = "Box_Rta1"
        Me.Box_Rta1.Size = New System.Drawing.Size(320, 20)
        Me.Box_Rta1.TabIndex = 12
        '
        'Box_Rta1_Ptos
        '
        Me.Box_Rta1_Ptos.Location = New System.Drawing.Point(460, 172)
        Me.Box_Rta1_Ptos.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Box_Rta1_Ptos.Name = "Box_Rta1_Ptos"
        Me.Box_Rta1_Ptos.Size = New System.Drawing.Size(70, 20)
        Me.Box_Rta1_Ptos.TabIndex = 13
        '
        'Label_Rta2
        '
        Me.Label_Rta2.AutoSize = True
        Me.Label_Rta2.Location = New System.Drawing.Point(12, 205)
        Me.Label_Rta2.Name = "Label_Rta2"
        Me.Label_Rta2.TabIndex = 14
        Me.Label_Rta2.Text = "Respuesta 2"
        '
        'Box_Rta2
        '
        Me.Box_Rta2.Location = New System.Drawing.Point(130, 202)
        Me.Box_Rta2.Name = "Box_Rta2"
        Me.Box_Rta2.Size = New System.Drawing.Size(320, 20)
        Me.Box_Rta2.TabIndex = 15
        '
        'Box_Rta2_Ptos
        '
        Me.Box_Rta2_Ptos.Location = New System.Drawing.Point(460, 202)
        Me.Box_Rta2_Ptos.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Box_Rta2_Ptos.Name = "Box_Rta2_Ptos"
        Me.Box_Rta2_Ptos.Size = New System.Drawing.Size(70, 20)
        Me.Box_Rta2_Ptos.TabIndex = 16
        '
        'Label_Rta3
        '
        Me.Label_Rta3.AutoSize = True
        Me.Label_Rta3.Location = New System.Drawing.Point(12, 235)
        Me.Label_Rta3.Name = "Label_Rta3"
        Me.Label_Rta3.TabIndex = 17
        Me.Label_Rta3.Text = "Respuesta 3"
        '
        'Box_Rta3
        '
        Me.Box_Rta3.Location = New System.Drawing.Point(130, 232)
        Me.Box_Rta3.Name = "Box_Rta3"
        Me.Box_Rta3.Size = New System.Drawing.Size(320, 20)
        Me.Box_Rta3.TabIndex = 18
        '
        'Box_Rta3_Ptos
        '
        Me.Box_Rta3_Ptos.Location = New System.Drawing.Point(460, 232)
        Me.Box_Rta3_Ptos.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Box_Rta3_Ptos.Name = "Box_Rta3_Ptos"
        Me.Box_Rta3_Ptos.Size = New System.Drawing.Size(70, 20)
        Me.Box_Rta3_Ptos.TabIndex = 19
        '
        'Label_Rta4
        '
        Me.Label_Rta4.AutoSize = True
        Me.Label_Rta4.Location = New System.Drawing.Point(12, 265)
        Me.Label_Rta4.Name = "Label_Rta4"
        Me.Label_Rta4.TabIndex = 20
        Me.Label_Rta4.Text = "Respuesta 4"
        '
        'Box_Rta4
        '
        Me.Box_Rta4.Location = New System.Drawing.Point(130, 262)
        Me.Box_Rta4.Name = "Box_Rta4"
        Me.Box_Rta4.Size = New System.Drawing.Size(320, 20)
        Me.Box_Rta4.TabIndex = 21
        '
        'Box_Rta4_Ptos
        '
        Me.Box_Rta4_Ptos.Location = New System.Drawing.Point(460, 262)
        Me.Box_Rta4_Ptos.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Box_Rta4_Ptos.Name = "Box_Rta4_Ptos"
        Me.Box_Rta4_Ptos.Size = New System.Drawing.Size(70, 20)
        Me.Box_Rta4_Ptos.TabIndex = 22
        '
        'Label_Rta5
        '
        Me.Label_Rta5.AutoSize = True
        Me.Label_Rta5.Location = New System.Drawing.Point(12, 295)
        Me.Label_Rta5.Name = "Label_Rta5"
        Me.Label_Rta5.TabIndex = 23
        Me.Label_Rta5.Text = "Respuesta 5"
        '
        'Box_Rta5
        '
        Me.Box_Rta5.Location = New System.Drawing.Point(130, 292)
        Me.Box_Rta5.Name = "Box_Rta5"
        Me.Box_Rta5.Size = New System.Drawing.Size(320, 20)
        Me.Box_Rta5.TabIndex = 24
        '
        'Box_Rta5_Ptos
        '
        Me.Box_Rta5_Ptos.Location = New System.Drawing.Point(460, 292)
        Me.Box_Rta5_Ptos.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Box_Rta5_Ptos.Name = "Box_Rta5_Ptos"
        Me.Box_Rta5_Ptos.Size = New System.Drawing.Size(70, 20)
        Me.Box_Rta5_Ptos.TabIndex = 25
        '
        'Btn_Guardar
        '
        Me.Btn_Guardar.Location = New System.Drawing.Point(430, 330)
        Me.Btn_Guardar.Name = "Btn_Guardar"
        Me.Btn_Guardar.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Guardar.TabIndex = 26
        Me.Btn_Guardar.Text = "Guardar"
        Me.Btn_Guardar.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(545, 375)
        Me.Controls.Add(Me.Btn_Guardar)
        Me.Controls.Add(Me.Box_Rta5_Ptos)
        Me.Controls.Add(Me.Box_Rta5)
        Me.Controls.Add(Me.Label_Rta5)
        Me.Controls.Add(Me.Box_Rta4_Ptos)
        Me.Controls.Add(Me.Box_Rta4)
        Me.Controls.Add(Me.Label_Rta4)
        Me.Controls.Add(Me.Box_Rta3_Ptos)
        Me.Controls.Add(Me.Box_Rta3)
        Me.Controls.Add(Me.Label_Rta3)
        Me.Controls.Add(Me.Box_Rta2_Ptos)
        Me.Controls.Add(Me.Box_Rta2)
        Me.Controls.Add(Me.Label_Rta2)
        Me.Controls.Add(Me.Box_Rta1_Ptos)
        Me.Controls.Add(Me.Box_Rta1)
        Me.Controls.Add(Me.Label_Rta1)
        Me.Controls.Add(Me.Box_Pregunta)
        Me.Controls.Add(Me.Label_Pregunta)
        Me.Controls.Add(Me.Label_Ptos)
        Me.Controls.Add(Me.Box_Numero)
        Me.Controls.Add(Me.Label_Numero)
        Me.Controls.Add(Me.Box_Equipo2_Name)
        Me.Controls.Add(Me.Label_Equipo2_Name)
        Me.Controls.Add(Me.Box_Equipo1_Name)
        Me.Controls.Add(Me.Label_Equipo1_Name)
        Me.Controls.Add(Me.Box_Title)
        Me.Controls.Add(Me.Label_Title)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Configuración"
        CType(Me.Box_Numero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Rta1_Ptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Rta2_Ptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Rta3_Ptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Rta4_Ptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Rta5_Ptos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label_Title As Label
    Friend WithEvents Box_Title As TextBox
    Friend WithEvents Label_Equipo1_Name As Label
    Friend WithEvents Box_Equipo1_Name As TextBox
    Friend WithEvents Label_Equipo2_Name As Label
    Friend WithEvents Box_Equipo2_Name As TextBox
    Friend WithEvents Label_Numero As Label
    Friend WithEvents Box_Numero As NumericUpDown
    Friend WithEvents Label_Ptos As Label
    Friend WithEvents Label_Pregunta As Label
    Friend WithEvents Box_Pregunta As TextBox
    Friend WithEvents Label_Rta1 As Label
    Friend WithEvents Box_Rta1 As TextBox
    Friend WithEvents Box_Rta1_Ptos As NumericUpDown
    Friend WithEvents Label_Rta2 As Label
    Friend WithEvents Box_Rta2 As TextBox
    Friend WithEvents Box_Rta2_Ptos As NumericUpDown
    Friend WithEvents Label_Rta3 As Label
    Friend WithEvents Box_Rta3 As TextBox
    Friend WithEvents Box_Rta3_Ptos As NumericUpDown
    Friend WithEvents Label_Rta4 As Label
    Friend WithEvents Box_Rta4 As TextBox
    Friend WithEvents Box_Rta4_Ptos As NumericUpDown
    Friend WithEvents Label_Rta5 As Label
    Friend WithEvents Box_Rta5 As TextBox
    Friend WithEvents Box_Rta5_Ptos As NumericUpDown
    Friend WithEvents Btn_Guardar As Button
End Class
