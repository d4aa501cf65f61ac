<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Reset
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Reset))
        Me.Btn_Si = New System.Windows.Forms.Button()
        Me.Btn_No = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Btn_Si
        '
        Me.Btn_Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Si.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Si.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Si.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Si.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Si.ForeColor = System.Drawing.Color.Black
        Me.Btn_Si.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Si.Location = New System.Drawing.Point(204, 61)
        Me.Btn_Si.Name = "Btn_Si"
        Me.Btn_Si.Size = New System.Drawing.Size(63, 30)
        Me.Btn_Si.TabIndex = 45
        Me.Btn_Si.Text = "SÍ"
        Me.Btn_Si.UseVisualStyleBackColor = False
        '
        'Btn_No
        '
        Me.Btn_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_No.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_No.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_No.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_No.ForeColor = System.Drawing.Color.Black
        Me.Btn_No.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_No.Location = New System.Drawing.Point(38, 61)
        Me.Btn_No.Name = "Btn_No"
        Me.Btn_No.Size = New System.Drawing.Size(63, 30)
        Me.Btn_No.TabIndex = 44
        Me.Btn_No.Text = "NO"
        Me.Btn_No.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 16)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "¿Está seguro que desea resetear las Rondas?"
        '
        'Form_Reset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(308, 110)
        Me.Controls.Add(Me.Btn_Si)
        Me.Controls.Add(Me.Btn_No)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(324, 149)
        Me.MinimumSize = New System.Drawing.Size(324, 149)
        Me.Name = "Form_Reset"
        Me.Text = "Resetear"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_Si As Button
    Friend WithEvents Btn_No As Button
    Friend WithEvents Label1 As Label
End Class
