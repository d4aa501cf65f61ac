<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Box_Puntaje_Rojo = New System.Windows.Forms.TextBox()
        Me.Box_Puntaje_Azul = New System.Windows.Forms.TextBox()
        Me.Label_EquipoRojo = New System.Windows.Forms.Label()
        Me.Label_EquipoAzul = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Box_Puntaje_Rojo
        '
        Me.Box_Puntaje_Rojo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Box_Puntaje_Rojo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Box_Puntaje_Rojo.Font = New System.Drawing.Font("Klavika Bd", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Puntaje_Rojo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box_Puntaje_Rojo.Location = New System.Drawing.Point(134, 242)
        Me.Box_Puntaje_Rojo.MaximumSize = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Rojo.MinimumSize = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Rojo.Name = "Box_Puntaje_Rojo"
        Me.Box_Puntaje_Rojo.ReadOnly = True
        Me.Box_Puntaje_Rojo.Size = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Rojo.TabIndex = 0
        Me.Box_Puntaje_Rojo.Text = "0"
        Me.Box_Puntaje_Rojo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box_Puntaje_Azul
        '
        Me.Box_Puntaje_Azul.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Box_Puntaje_Azul.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Box_Puntaje_Azul.Font = New System.Drawing.Font("Klavika Bd", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Puntaje_Azul.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box_Puntaje_Azul.Location = New System.Drawing.Point(498, 243)
        Me.Box_Puntaje_Azul.MaximumSize = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Azul.MinimumSize = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Azul.Name = "Box_Puntaje_Azul"
        Me.Box_Puntaje_Azul.ReadOnly = True
        Me.Box_Puntaje_Azul.Size = New System.Drawing.Size(174, 71)
        Me.Box_Puntaje_Azul.TabIndex = 1
        Me.Box_Puntaje_Azul.Text = "0"
        Me.Box_Puntaje_Azul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_EquipoRojo
        '
        Me.Label_EquipoRojo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_EquipoRojo.AutoEllipsis = True
        Me.Label_EquipoRojo.BackColor = System.Drawing.Color.Transparent
        Me.Label_EquipoRojo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_EquipoRojo.Font = New System.Drawing.Font("Klavika Bd", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_EquipoRojo.ForeColor = System.Drawing.Color.White
        Me.Label_EquipoRojo.Location = New System.Drawing.Point(107, 333)
        Me.Label_EquipoRojo.MaximumSize = New System.Drawing.Size(225, 80)
        Me.Label_EquipoRojo.MinimumSize = New System.Drawing.Size(225, 80)
        Me.Label_EquipoRojo.Name = "Label_EquipoRojo"
        Me.Label_EquipoRojo.Size = New System.Drawing.Size(225, 80)
        Me.Label_EquipoRojo.TabIndex = 2
        Me.Label_EquipoRojo.Text = "Equipo 1"
        Me.Label_EquipoRojo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_EquipoAzul
        '
        Me.Label_EquipoAzul.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_EquipoAzul.AutoEllipsis = True
        Me.Label_EquipoAzul.BackColor = System.Drawing.Color.Transparent
        Me.Label_EquipoAzul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_EquipoAzul.Font = New System.Drawing.Font("Klavika Bd", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_EquipoAzul.ForeColor = System.Drawing.Color.White
        Me.Label_EquipoAzul.Location = New System.Drawing.Point(473, 333)
        Me.Label_EquipoAzul.MaximumSize = New System.Drawing.Size(225, 80)
        Me.Label_EquipoAzul.MinimumSize = New System.Drawing.Size(225, 80)
        Me.Label_EquipoAzul.Name = "Label_EquipoAzul"
        Me.Label_EquipoAzul.Size = New System.Drawing.Size(225, 80)
        Me.Label_EquipoAzul.TabIndex = 3
        Me.Label_EquipoAzul.Text = "Equipo 2"
        Me.Label_EquipoAzul.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Fondo_Marcador_100Mexicanos
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Label_EquipoAzul)
        Me.Controls.Add(Me.Label_EquipoRojo)
        Me.Controls.Add(Me.Box_Puntaje_Azul)
        Me.Controls.Add(Me.Box_Puntaje_Rojo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "100 Mexicanos Dijeron | Puntaje"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Box_Puntaje_Rojo As TextBox
    Friend WithEvents Box_Puntaje_Azul As TextBox
    Friend WithEvents Label_EquipoRojo As Label
    Friend WithEvents Label_EquipoAzul As Label
End Class
