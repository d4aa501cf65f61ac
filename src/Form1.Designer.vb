<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.Label_Equipo1_Name = New System.Windows.Forms.Label()
        Me.Label_Equipo2_Name = New System.Windows.Forms.Label()
        Me.Label_Rondas = New System.Windows.Forms.Label()
        Me.Img_Tache3 = New System.Windows.Forms.PictureBox()
        Me.Foco_Verde_Izquierda = New System.Windows.Forms.PictureBox()
        Me.Foco_Verde_Derecha = New System.Windows.Forms.PictureBox()
        Me.Img_Tache1 = New System.Windows.Forms.PictureBox()
        Me.Img_Tache2 = New System.Windows.Forms.PictureBox()
        Me.Btn_Plus = New System.Windows.Forms.Button()
        Me.Box_Opc1 = New System.Windows.Forms.Button()
        Me.Box_Opc1_Value = New System.Windows.Forms.Button()
        Me.Box_Opc2_Value = New System.Windows.Forms.Button()
        Me.Box_Opc2 = New System.Windows.Forms.Button()
        Me.Box_Opc3_Value = New System.Windows.Forms.Button()
        Me.Box_Opc3 = New System.Windows.Forms.Button()
        Me.Box_Opc4_Value = New System.Windows.Forms.Button()
        Me.Box_Opc4 = New System.Windows.Forms.Button()
        Me.Box_Opc5_Value = New System.Windows.Forms.Button()
        Me.Box_Opc5 = New System.Windows.Forms.Button()
        Me.Box_Right = New System.Windows.Forms.Button()
        Me.Box_Left = New System.Windows.Forms.Button()
        Me.Box_Head = New System.Windows.Forms.Button()
        Me.Tapa1 = New System.Windows.Forms.PictureBox()
        Me.Tapa2 = New System.Windows.Forms.PictureBox()
        Me.Tapa3 = New System.Windows.Forms.PictureBox()
        Me.Tapa4 = New System.Windows.Forms.PictureBox()
        Me.Tapa5 = New System.Windows.Forms.PictureBox()
        Me.Tapa_Win = New System.Windows.Forms.PictureBox()
        CType(Me.Img_Tache3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Foco_Verde_Izquierda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Foco_Verde_Derecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Img_Tache1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Img_Tache2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tapa_Win, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Title
        '
        Me.Label_Title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Title.BackColor = System.Drawing.Color.Transparent
        Me.Label_Title.Font = New System.Drawing.Font("Klavika Bd", 40.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Title.ForeColor = System.Drawing.Color.White
        Me.Label_Title.Location = New System.Drawing.Point(113, 9)
        Me.Label_Title.MaximumSize = New System.Drawing.Size(732, 61)
        Me.Label_Title.MinimumSize = New System.Drawing.Size(732, 61)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(732, 61)
        Me.Label_Title.TabIndex = 3
        Me.Label_Title.Text = "100 Mexicanos Dijeron"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Equipo1_Name
        '
        Me.Label_Equipo1_Name.AutoEllipsis = True
        Me.Label_Equipo1_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Equipo1_Name.Font = New System.Drawing.Font("Klavika Bd", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Equipo1_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Equipo1_Name.Location = New System.Drawing.Point(63, 70)
        Me.Label_Equipo1_Name.Name = "Label_Equipo1_Name"
        Me.Label_Equipo1_Name.Size = New System.Drawing.Size(267, 115)
        Me.Label_Equipo1_Name.TabIndex = 41
        Me.Label_Equipo1_Name.Text = "Equipo1"
        Me.Label_Equipo1_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Equipo2_Name
        '
        Me.Label_Equipo2_Name.AutoEllipsis = True
        Me.Label_Equipo2_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Equipo2_Name.Font = New System.Drawing.Font("Klavika Bd", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Equipo2_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Equipo2_Name.Location = New System.Drawing.Point(620, 70)
        Me.Label_Equipo2_Name.Name = "Label_Equipo2_Name"
        Me.Label_Equipo2_Name.Size = New System.Drawing.Size(271, 115)
        Me.Label_Equipo2_Name.TabIndex = 42
        Me.Label_Equipo2_Name.Text = "Equipo2"
        Me.Label_Equipo2_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Rondas
        '
        Me.Label_Rondas.BackColor = System.Drawing.Color.Transparent
        Me.Label_Rondas.Font = New System.Drawing.Font("Klavika Bd", 69.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rondas.ForeColor = System.Drawing.Color.White
        Me.Label_Rondas.Location = New System.Drawing.Point(214, 203)
        Me.Label_Rondas.MaximumSize = New System.Drawing.Size(524, 320)
        Me.Label_Rondas.MinimumSize = New System.Drawing.Size(524, 320)
        Me.Label_Rondas.Name = "Label_Rondas"
        Me.Label_Rondas.Size = New System.Drawing.Size(524, 320)
        Me.Label_Rondas.TabIndex = 43
        Me.Label_Rondas.Text = "RONDA"
        Me.Label_Rondas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Rondas.Visible = False
        '
        'Img_Tache3
        '
        Me.Img_Tache3.BackColor = System.Drawing.Color.Transparent
        Me.Img_Tache3.BackgroundImage = CType(resources.GetObject("Img_Tache3.BackgroundImage"), System.Drawing.Image)
        Me.Img_Tache3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Img_Tache3.Location = New System.Drawing.Point(218, 203)
        Me.Img_Tache3.MaximumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache3.MinimumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache3.Name = "Img_Tache3"
        Me.Img_Tache3.Size = New System.Drawing.Size(520, 343)
        Me.Img_Tache3.TabIndex = 46
        Me.Img_Tache3.TabStop = False
        Me.Img_Tache3.Visible = False
        '
        'Foco_Verde_Izquierda
        '
        Me.Foco_Verde_Izquierda.BackColor = System.Drawing.Color.Transparent
        Me.Foco_Verde_Izquierda.BackgroundImage = CType(resources.GetObject("Foco_Verde_Izquierda.BackgroundImage"), System.Drawing.Image)
        Me.Foco_Verde_Izquierda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Foco_Verde_Izquierda.Location = New System.Drawing.Point(29, 255)
        Me.Foco_Verde_Izquierda.MaximumSize = New System.Drawing.Size(196, 119)
        Me.Foco_Verde_Izquierda.MinimumSize = New System.Drawing.Size(196, 119)
        Me.Foco_Verde_Izquierda.Name = "Foco_Verde_Izquierda"
        Me.Foco_Verde_Izquierda.Size = New System.Drawing.Size(196, 119)
        Me.Foco_Verde_Izquierda.TabIndex = 47
        Me.Foco_Verde_Izquierda.TabStop = False
        Me.Foco_Verde_Izquierda.Visible = False
        '
        'Foco_Verde_Derecha
        '
        Me.Foco_Verde_Derecha.BackColor = System.Drawing.Color.Transparent
        Me.Foco_Verde_Derecha.BackgroundImage = CType(resources.GetObject("Foco_Verde_Derecha.BackgroundImage"), System.Drawing.Image)
        Me.Foco_Verde_Derecha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Foco_Verde_Derecha.Location = New System.Drawing.Point(732, 255)
        Me.Foco_Verde_Derecha.Name = "Foco_Verde_Derecha"
        Me.Foco_Verde_Derecha.Size = New System.Drawing.Size(190, 119)
        Me.Foco_Verde_Derecha.TabIndex = 48
        Me.Foco_Verde_Derecha.TabStop = False
        Me.Foco_Verde_Derecha.Visible = False
        '
        'Img_Tache1
        '
        Me.Img_Tache1.BackColor = System.Drawing.Color.Transparent
        Me.Img_Tache1.BackgroundImage = CType(resources.GetObject("Img_Tache1.BackgroundImage"), System.Drawing.Image)
        Me.Img_Tache1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Img_Tache1.Location = New System.Drawing.Point(218, 198)
        Me.Img_Tache1.MaximumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache1.MinimumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache1.Name = "Img_Tache1"
        Me.Img_Tache1.Size = New System.Drawing.Size(520, 343)
        Me.Img_Tache1.TabIndex = 45
        Me.Img_Tache1.TabStop = False
        Me.Img_Tache1.Visible = False
        '
        'Img_Tache2
        '
        Me.Img_Tache2.BackColor = System.Drawing.Color.Transparent
        Me.Img_Tache2.BackgroundImage = CType(resources.GetObject("Img_Tache2.BackgroundImage"), System.Drawing.Image)
        Me.Img_Tache2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Img_Tache2.Location = New System.Drawing.Point(218, 202)
        Me.Img_Tache2.MaximumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache2.MinimumSize = New System.Drawing.Size(520, 343)
        Me.Img_Tache2.Name = "Img_Tache2"
        Me.Img_Tache2.Size = New System.Drawing.Size(520, 343)
        Me.Img_Tache2.TabIndex = 44
        Me.Img_Tache2.TabStop = False
        Me.Img_Tache2.Visible = False
        '
        'Btn_Plus
        '
        Me.Btn_Plus.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Plus.BackgroundImage = CType(resources.GetObject("Btn_Plus.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Plus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Plus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Plus.FlatAppearance.BorderSize = 0
        Me.Btn_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Plus.Location = New System.Drawing.Point(799, 511)
        Me.Btn_Plus.Name = "Btn_Plus"
        Me.Btn_Plus.Size = New System.Drawing.Size(34, 35)
        Me.Btn_Plus.TabIndex = 54
        Me.Btn_Plus.TabStop = False
        Me.Btn_Plus.UseVisualStyleBackColor = False
        '
        'Box_Opc1
        '
        Me.Box_Opc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc1.BackgroundImage = CType(resources.GetObject("Box_Opc1.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc1.FlatAppearance.BorderSize = 4
        Me.Box_Opc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc1.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc1.ForeColor = System.Drawing.Color.White
        Me.Box_Opc1.Location = New System.Drawing.Point(218, 220)
        Me.Box_Opc1.MaximumSize = New System.Drawing.Size(440, 59)
        Me.Box_Opc1.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Box_Opc1.Name = "Box_Opc1"
        Me.Box_Opc1.Size = New System.Drawing.Size(440, 0)
        Me.Box_Opc1.TabIndex = 56
        Me.Box_Opc1.Text = "1"
        Me.Box_Opc1.UseVisualStyleBackColor = False
        '
        'Box_Opc1_Value
        '
        Me.Box_Opc1_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc1_Value.BackgroundImage = CType(resources.GetObject("Box_Opc1_Value.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc1_Value.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc1_Value.FlatAppearance.BorderSize = 4
        Me.Box_Opc1_Value.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc1_Value.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc1_Value.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc1_Value.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc1_Value.ForeColor = System.Drawing.Color.White
        Me.Box_Opc1_Value.Location = New System.Drawing.Point(655, 220)
        Me.Box_Opc1_Value.MaximumSize = New System.Drawing.Size(83, 59)
        Me.Box_Opc1_Value.MinimumSize = New System.Drawing.Size(83, 0)
        Me.Box_Opc1_Value.Name = "Box_Opc1_Value"
        Me.Box_Opc1_Value.Size = New System.Drawing.Size(83, 0)
        Me.Box_Opc1_Value.TabIndex = 57
        Me.Box_Opc1_Value.UseVisualStyleBackColor = False
        '
        'Box_Opc2_Value
        '
        Me.Box_Opc2_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc2_Value.BackgroundImage = CType(resources.GetObject("Box_Opc2_Value.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc2_Value.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc2_Value.FlatAppearance.BorderSize = 4
        Me.Box_Opc2_Value.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc2_Value.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc2_Value.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc2_Value.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc2_Value.ForeColor = System.Drawing.Color.White
        Me.Box_Opc2_Value.Location = New System.Drawing.Point(655, 281)
        Me.Box_Opc2_Value.Name = "Box_Opc2_Value"
        Me.Box_Opc2_Value.Size = New System.Drawing.Size(83, 59)
        Me.Box_Opc2_Value.TabIndex = 59
        Me.Box_Opc2_Value.UseVisualStyleBackColor = False
        '
        'Box_Opc2
        '
        Me.Box_Opc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc2.BackgroundImage = CType(resources.GetObject("Box_Opc2.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc2.FlatAppearance.BorderSize = 4
        Me.Box_Opc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc2.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc2.ForeColor = System.Drawing.Color.White
        Me.Box_Opc2.Location = New System.Drawing.Point(218, 281)
        Me.Box_Opc2.MaximumSize = New System.Drawing.Size(440, 59)
        Me.Box_Opc2.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Box_Opc2.Name = "Box_Opc2"
        Me.Box_Opc2.Size = New System.Drawing.Size(440, 0)
        Me.Box_Opc2.TabIndex = 58
        Me.Box_Opc2.Text = "2"
        Me.Box_Opc2.UseVisualStyleBackColor = False
        '
        'Box_Opc3_Value
        '
        Me.Box_Opc3_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc3_Value.BackgroundImage = CType(resources.GetObject("Box_Opc3_Value.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc3_Value.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc3_Value.FlatAppearance.BorderSize = 4
        Me.Box_Opc3_Value.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc3_Value.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc3_Value.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc3_Value.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc3_Value.ForeColor = System.Drawing.Color.White
        Me.Box_Opc3_Value.Location = New System.Drawing.Point(655, 342)
        Me.Box_Opc3_Value.MaximumSize = New System.Drawing.Size(83, 59)
        Me.Box_Opc3_Value.MinimumSize = New System.Drawing.Size(83, 0)
        Me.Box_Opc3_Value.Name = "Box_Opc3_Value"
        Me.Box_Opc3_Value.Size = New System.Drawing.Size(83, 0)
        Me.Box_Opc3_Value.TabIndex = 61
        Me.Box_Opc3_Value.UseVisualStyleBackColor = False
        '
        'Box_Opc3
        '
        Me.Box_Opc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc3.BackgroundImage = CType(resources.GetObject("Box_Opc3.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc3.FlatAppearance.BorderSize = 4
        Me.Box_Opc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc3.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc3.ForeColor = System.Drawing.Color.White
        Me.Box_Opc3.Location = New System.Drawing.Point(218, 342)
        Me.Box_Opc3.MaximumSize = New System.Drawing.Size(440, 59)
        Me.Box_Opc3.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Box_Opc3.Name = "Box_Opc3"
        Me.Box_Opc3.Size = New System.Drawing.Size(440, 0)
        Me.Box_Opc3.TabIndex = 60
        Me.Box_Opc3.Text = "3"
        Me.Box_Opc3.UseVisualStyleBackColor = False
        '
        'Box_Opc4_Value
        '
        Me.Box_Opc4_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc4_Value.BackgroundImage = CType(resources.GetObject("Box_Opc4_Value.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc4_Value.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc4_Value.FlatAppearance.BorderSize = 4
        Me.Box_Opc4_Value.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc4_Value.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc4_Value.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc4_Value.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc4_Value.ForeColor = System.Drawing.Color.White
        Me.Box_Opc4_Value.Location = New System.Drawing.Point(655, 403)
        Me.Box_Opc4_Value.MaximumSize = New System.Drawing.Size(83, 59)
        Me.Box_Opc4_Value.MinimumSize = New System.Drawing.Size(83, 0)
        Me.Box_Opc4_Value.Name = "Box_Opc4_Value"
        Me.Box_Opc4_Value.Size = New System.Drawing.Size(83, 0)
        Me.Box_Opc4_Value.TabIndex = 63
        Me.Box_Opc4_Value.UseVisualStyleBackColor = False
        '
        'Box_Opc4
        '
        Me.Box_Opc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc4.BackgroundImage = CType(resources.GetObject("Box_Opc4.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc4.FlatAppearance.BorderSize = 4
        Me.Box_Opc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc4.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc4.ForeColor = System.Drawing.Color.White
        Me.Box_Opc4.Location = New System.Drawing.Point(218, 403)
        Me.Box_Opc4.MaximumSize = New System.Drawing.Size(440, 59)
        Me.Box_Opc4.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Box_Opc4.Name = "Box_Opc4"
        Me.Box_Opc4.Size = New System.Drawing.Size(440, 0)
        Me.Box_Opc4.TabIndex = 62
        Me.Box_Opc4.Text = "4"
        Me.Box_Opc4.UseVisualStyleBackColor = False
        '
        'Box_Opc5_Value
        '
        Me.Box_Opc5_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc5_Value.BackgroundImage = CType(resources.GetObject("Box_Opc5_Value.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc5_Value.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc5_Value.FlatAppearance.BorderSize = 4
        Me.Box_Opc5_Value.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc5_Value.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc5_Value.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc5_Value.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc5_Value.ForeColor = System.Drawing.Color.White
        Me.Box_Opc5_Value.Location = New System.Drawing.Point(655, 464)
        Me.Box_Opc5_Value.MaximumSize = New System.Drawing.Size(83, 59)
        Me.Box_Opc5_Value.MinimumSize = New System.Drawing.Size(83, 0)
        Me.Box_Opc5_Value.Name = "Box_Opc5_Value"
        Me.Box_Opc5_Value.Size = New System.Drawing.Size(83, 0)
        Me.Box_Opc5_Value.TabIndex = 65
        Me.Box_Opc5_Value.UseVisualStyleBackColor = False
        '
        'Box_Opc5
        '
        Me.Box_Opc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Box_Opc5.BackgroundImage = CType(resources.GetObject("Box_Opc5.BackgroundImage"), System.Drawing.Image)
        Me.Box_Opc5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Box_Opc5.FlatAppearance.BorderSize = 4
        Me.Box_Opc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Opc5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Box_Opc5.Font = New System.Drawing.Font("Klavika Bd", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Opc5.ForeColor = System.Drawing.Color.White
        Me.Box_Opc5.Location = New System.Drawing.Point(218, 464)
        Me.Box_Opc5.MaximumSize = New System.Drawing.Size(440, 59)
        Me.Box_Opc5.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Box_Opc5.Name = "Box_Opc5"
        Me.Box_Opc5.Size = New System.Drawing.Size(440, 0)
        Me.Box_Opc5.TabIndex = 64
        Me.Box_Opc5.Text = "5"
        Me.Box_Opc5.UseVisualStyleBackColor = False
        '
        'Box_Right
        '
        Me.Box_Right.BackColor = System.Drawing.Color.Transparent
        Me.Box_Right.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Right.FlatAppearance.BorderSize = 0
        Me.Box_Right.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Right.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Right.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Box_Right.Font = New System.Drawing.Font("Klavika Bd", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Right.ForeColor = System.Drawing.Color.White
        Me.Box_Right.Location = New System.Drawing.Point(755, 275)
        Me.Box_Right.Name = "Box_Right"
        Me.Box_Right.Size = New System.Drawing.Size(144, 76)
        Me.Box_Right.TabIndex = 66
        Me.Box_Right.Text = "0"
        Me.Box_Right.UseVisualStyleBackColor = False
        '
        'Box_Left
        '
        Me.Box_Left.BackColor = System.Drawing.Color.Transparent
        Me.Box_Left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Left.FlatAppearance.BorderSize = 0
        Me.Box_Left.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Left.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Left.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Box_Left.Font = New System.Drawing.Font("Klavika Bd", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Left.ForeColor = System.Drawing.Color.White
        Me.Box_Left.Location = New System.Drawing.Point(46, 275)
        Me.Box_Left.Name = "Box_Left"
        Me.Box_Left.Size = New System.Drawing.Size(156, 76)
        Me.Box_Left.TabIndex = 67
        Me.Box_Left.Text = "0"
        Me.Box_Left.UseVisualStyleBackColor = False
        '
        'Box_Head
        '
        Me.Box_Head.BackColor = System.Drawing.Color.Transparent
        Me.Box_Head.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Head.FlatAppearance.BorderSize = 0
        Me.Box_Head.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Box_Head.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Box_Head.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Box_Head.Font = New System.Drawing.Font("Klavika Bd", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box_Head.ForeColor = System.Drawing.Color.White
        Me.Box_Head.Location = New System.Drawing.Point(349, 103)
        Me.Box_Head.Margin = New System.Windows.Forms.Padding(0)
        Me.Box_Head.Name = "Box_Head"
        Me.Box_Head.Size = New System.Drawing.Size(268, 100)
        Me.Box_Head.TabIndex = 68
        Me.Box_Head.Text = "0"
        Me.Box_Head.UseVisualStyleBackColor = False
        '
        'Tapa1
        '
        Me.Tapa1.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tapa1.BackgroundImage = CType(resources.GetObject("Tapa1.BackgroundImage"), System.Drawing.Image)
        Me.Tapa1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tapa1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tapa1.Location = New System.Drawing.Point(218, 220)
        Me.Tapa1.MaximumSize = New System.Drawing.Size(520, 59)
        Me.Tapa1.Name = "Tapa1"
        Me.Tapa1.Size = New System.Drawing.Size(520, 59)
        Me.Tapa1.TabIndex = 69
        Me.Tapa1.TabStop = False
        '
        'Tapa2
        '
        Me.Tapa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tapa2.BackgroundImage = CType(resources.GetObject("Tapa2.BackgroundImage"), System.Drawing.Image)
        Me.Tapa2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tapa2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tapa2.Location = New System.Drawing.Point(218, 281)
        Me.Tapa2.Name = "Tapa2"
        Me.Tapa2.Size = New System.Drawing.Size(520, 59)
        Me.Tapa2.TabIndex = 70
        Me.Tapa2.TabStop = False
        '
        'Tapa3
        '
        Me.Tapa3.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tapa3.BackgroundImage = CType(resources.GetObject("Tapa3.BackgroundImage"), System.Drawing.Image)
        Me.Tapa3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tapa3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tapa3.Location = New System.Drawing.Point(218, 342)
        Me.Tapa3.Name = "Tapa3"
        Me.Tapa3.Size = New System.Drawing.Size(520, 59)
        Me.Tapa3.TabIndex = 71
        Me.Tapa3.TabStop = False
        '
        'Tapa4
        '
        Me.Tapa4.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tapa4.BackgroundImage = CType(resources.GetObject("Tapa4.BackgroundImage"), System.Drawing.Image)
        Me.Tapa4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tapa4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tapa4.Location = New System.Drawing.Point(218, 403)
        Me.Tapa4.Name = "Tapa4"
        Me.Tapa4.Size = New System.Drawing.Size(520, 59)
        Me.Tapa4.TabIndex = 72
        Me.Tapa4.TabStop = False
        '
        'Tapa5
        '
        Me.Tapa5.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tapa5.BackgroundImage = CType(resources.GetObject("Tapa5.BackgroundImage"), System.Drawing.Image)
        Me.Tapa5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tapa5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tapa5.Location = New System.Drawing.Point(218, 464)
        Me.Tapa5.Name = "Tapa5"
        Me.Tapa5.Size = New System.Drawing.Size(520, 59)
        Me.Tapa5.TabIndex = 73
        Me.Tapa5.TabStop = False
        '
        'Tapa_Win
        '
        Me.Tapa_Win.BackColor = System.Drawing.Color.Transparent
        Me.Tapa_Win.BackgroundImage = CType(resources.GetObject("Tapa_Win.BackgroundImage"), System.Drawing.Image)
        Me.Tapa_Win.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tapa_Win.Location = New System.Drawing.Point(218, 203)
        Me.Tapa_Win.MaximumSize = New System.Drawing.Size(520, 343)
        Me.Tapa_Win.MinimumSize = New System.Drawing.Size(520, 343)
        Me.Tapa_Win.Name = "Tapa_Win"
        Me.Tapa_Win.Size = New System.Drawing.Size(520, 343)
        Me.Tapa_Win.TabIndex = 74
        Me.Tapa_Win.TabStop = False
        Me.Tapa_Win.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(950, 592)
        Me.Controls.Add(Me.Box_Head)
        Me.Controls.Add(Me.Box_Left)
        Me.Controls.Add(Me.Box_Right)
        Me.Controls.Add(Me.Btn_Plus)
        Me.Controls.Add(Me.Label_Equipo2_Name)
        Me.Controls.Add(Me.Label_Equipo1_Name)
        Me.Controls.Add(Me.Label_Title)
        Me.Controls.Add(Me.Tapa_Win)
        Me.Controls.Add(Me.Img_Tache3)
        Me.Controls.Add(Me.Img_Tache2)
        Me.Controls.Add(Me.Img_Tache1)
        Me.Controls.Add(Me.Label_Rondas)
        Me.Controls.Add(Me.Tapa5)
        Me.Controls.Add(Me.Tapa4)
        Me.Controls.Add(Me.Tapa3)
        Me.Controls.Add(Me.Tapa2)
        Me.Controls.Add(Me.Tapa1)
        Me.Controls.Add(Me.Box_Opc5_Value)
        Me.Controls.Add(Me.Box_Opc5)
        Me.Controls.Add(Me.Box_Opc4_Value)
        Me.Controls.Add(Me.Box_Opc4)
        Me.Controls.Add(Me.Box_Opc3_Value)
        Me.Controls.Add(Me.Box_Opc3)
        Me.Controls.Add(Me.Box_Opc2_Value)
        Me.Controls.Add(Me.Box_Opc2)
        Me.Controls.Add(Me.Box_Opc1_Value)
        Me.Controls.Add(Me.Box_Opc1)
        Me.Controls.Add(Me.Foco_Verde_Derecha)
        Me.Controls.Add(Me.Foco_Verde_Izquierda)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "100 Mexicanos"
        Me.TransparencyKey = System.Drawing.Color.Magenta
        CType(Me.Img_Tache3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Foco_Verde_Izquierda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Foco_Verde_Derecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Img_Tache1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Img_Tache2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tapa_Win, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Title As Label
    Friend WithEvents Label_Equipo1_Name As Label
    Friend WithEvents Label_Equipo2_Name As Label
    Friend WithEvents Label_Rondas As Label
    Friend WithEvents Img_Tache3 As PictureBox
    Friend WithEvents Foco_Verde_Izquierda As PictureBox
    Friend WithEvents Foco_Verde_Derecha As PictureBox
    Friend WithEvents Img_Tache1 As PictureBox
    Friend WithEvents Img_Tache2 As PictureBox
    Friend WithEvents Btn_Plus As Button
    Friend WithEvents Box_Opc1 As Button
    Friend WithEvents Box_Opc1_Value As Button
    Friend WithEvents Box_Opc2_Value As Button
    Friend WithEvents Box_Opc2 As Button
    Friend WithEvents Box_Opc3_Value As Button
    Friend WithEvents Box_Opc3 As Button
    Friend WithEvents Box_Opc4_Value As Button
    Friend WithEvents Box_Opc4 As Button
    Friend WithEvents Box_Opc5_Value As Button
    Friend WithEvents Box_Opc5 As Button
    Friend WithEvents Box_Right As Button
    Friend WithEvents Box_Left As Button
    Friend WithEvents Box_Head As Button
    Friend WithEvents Tapa1 As PictureBox
    Friend WithEvents Tapa2 As PictureBox
    Friend WithEvents Tapa3 As PictureBox
    Friend WithEvents Tapa4 As PictureBox
    Friend WithEvents Tapa5 As PictureBox
    Friend WithEvents Tapa_Win As PictureBox
End Class
