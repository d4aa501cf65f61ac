Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Btn_Puntaje = New System.Windows.Forms.Button()
        Me.Btn_Risas = New System.Windows.Forms.Button()
        Me.Btn_Aplausos = New System.Windows.Forms.Button()
        Me.Light_Right = New System.Windows.Forms.Button()
        Me.Light_Left = New System.Windows.Forms.Button()
        Me.Btn_Salir = New System.Windows.Forms.Button()
        Me.Btn_Error1 = New System.Windows.Forms.Button()
        Me.Btn_Start = New System.Windows.Forms.Button()
        Me.Btn_Right = New System.Windows.Forms.Button()
        Me.Btn_Left = New System.Windows.Forms.Button()
        Me.Btn_Forward = New System.Windows.Forms.Button()
        Me.Btn_Answer5 = New System.Windows.Forms.Button()
        Me.Btn_Answer4 = New System.Windows.Forms.Button()
        Me.Btn_Answer3 = New System.Windows.Forms.Button()
        Me.Btn_Answer2 = New System.Windows.Forms.Button()
        Me.Btn_Answer1 = New System.Windows.Forms.Button()
        Me.Btn_Plus = New System.Windows.Forms.Button()
        Me.Btn_Back = New System.Windows.Forms.Button()
        Me.Btn_Configuracion = New System.Windows.Forms.Button()
        Me.Label_Pregunta = New System.Windows.Forms.Label()
        Me.Error1 = New System.Windows.Forms.Timer(Me.components)
        Me.Error2 = New System.Windows.Forms.Timer(Me.components)
        Me.Error3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Error_Stop = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Rondas = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Stop = New System.Windows.Forms.Timer(Me.components)
        Me.Error3_Campana = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Termina = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Completado = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Campana = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Win = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Win_Off = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Resize1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Resize2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Resize3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Resize4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Resize5 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Btn_Puntaje
        '
        Me.Btn_Puntaje.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Puntaje.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Puntaje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Puntaje.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Puntaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Puntaje.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Puntaje.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Puntaje.Location = New System.Drawing.Point(187, 117)
        Me.Btn_Puntaje.Name = "Btn_Puntaje"
        Me.Btn_Puntaje.Size = New System.Drawing.Size(77, 30)
        Me.Btn_Puntaje.TabIndex = 73
        Me.Btn_Puntaje.Text = "Puntaje"
        Me.Btn_Puntaje.UseVisualStyleBackColor = False
        '
        'Btn_Risas
        '
        Me.Btn_Risas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Risas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Risas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Risas.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Risas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Risas.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Risas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Risas.Location = New System.Drawing.Point(713, 104)
        Me.Btn_Risas.Name = "Btn_Risas"
        Me.Btn_Risas.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Risas.TabIndex = 72
        Me.Btn_Risas.Text = "Risas"
        Me.Btn_Risas.UseVisualStyleBackColor = False
        '
        'Btn_Aplausos
        '
        Me.Btn_Aplausos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Aplausos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Aplausos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Aplausos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Aplausos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Aplausos.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Aplausos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Aplausos.Location = New System.Drawing.Point(713, 68)
        Me.Btn_Aplausos.Name = "Btn_Aplausos"
        Me.Btn_Aplausos.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Aplausos.TabIndex = 71
        Me.Btn_Aplausos.Text = "Aplausos"
        Me.Btn_Aplausos.UseVisualStyleBackColor = False
        '
        'Light_Right
        '
        Me.Light_Right.BackColor = System.Drawing.Color.Transparent
        Me.Light_Right.BackgroundImage = CType(resources.GetObject("Light_Right.BackgroundImage"), System.Drawing.Image)
        Me.Light_Right.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Light_Right.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Light_Right.FlatAppearance.BorderSize = 0
        Me.Light_Right.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Light_Right.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Light_Right.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Light_Right.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Light_Right.ForeColor = System.Drawing.Color.Black
        Me.Light_Right.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Light_Right.Location = New System.Drawing.Point(820, 61)
        Me.Light_Right.MaximumSize = New System.Drawing.Size(53, 53)
        Me.Light_Right.MinimumSize = New System.Drawing.Size(53, 53)
        Me.Light_Right.Name = "Light_Right"
        Me.Light_Right.Size = New System.Drawing.Size(53, 53)
        Me.Light_Right.TabIndex = 70
        Me.Light_Right.Text = "R"
        Me.Light_Right.UseVisualStyleBackColor = False
        '
        'Light_Left
        '
        Me.Light_Left.BackColor = System.Drawing.Color.Transparent
        Me.Light_Left.BackgroundImage = CType(resources.GetObject("Light_Left.BackgroundImage"), System.Drawing.Image)
        Me.Light_Left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Light_Left.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Light_Left.FlatAppearance.BorderSize = 0
        Me.Light_Left.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Light_Left.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Light_Left.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Light_Left.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Light_Left.ForeColor = System.Drawing.Color.Black
        Me.Light_Left.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Light_Left.Location = New System.Drawing.Point(28, 61)
        Me.Light_Left.MaximumSize = New System.Drawing.Size(53, 53)
        Me.Light_Left.MinimumSize = New System.Drawing.Size(53, 53)
        Me.Light_Left.Name = "Light_Left"
        Me.Light_Left.Size = New System.Drawing.Size(53, 53)
        Me.Light_Left.TabIndex = 69
        Me.Light_Left.Text = "L"
        Me.Light_Left.UseVisualStyleBackColor = False
        '
        'Btn_Salir
        '
        Me.Btn_Salir.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Salir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Salir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Salir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Salir.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Salir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Salir.Location = New System.Drawing.Point(85, 116)
        Me.Btn_Salir.Name = "Btn_Salir"
        Me.Btn_Salir.Size = New System.Drawing.Size(63, 30)
        Me.Btn_Salir.TabIndex = 68
        Me.Btn_Salir.Text = "Salir"
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Btn_Error1
        '
        Me.Btn_Error1.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Error1.BackgroundImage = CType(resources.GetObject("Btn_Error1.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Error1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Error1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Error1.Enabled = False
        Me.Btn_Error1.FlatAppearance.BorderSize = 0
        Me.Btn_Error1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Error1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Error1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Error1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Error1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Error1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Error1.Location = New System.Drawing.Point(635, 68)
        Me.Btn_Error1.Name = "Btn_Error1"
        Me.Btn_Error1.Size = New System.Drawing.Size(45, 45)
        Me.Btn_Error1.TabIndex = 67
        Me.Btn_Error1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Error1.UseVisualStyleBackColor = False
        '
        'Btn_Start
        '
        Me.Btn_Start.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Start.BackgroundImage = CType(resources.GetObject("Btn_Start.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Start.FlatAppearance.BorderSize = 0
        Me.Btn_Start.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Start.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Start.Location = New System.Drawing.Point(201, 64)
        Me.Btn_Start.Name = "Btn_Start"
        Me.Btn_Start.Size = New System.Drawing.Size(47, 47)
        Me.Btn_Start.TabIndex = 66
        Me.Btn_Start.UseVisualStyleBackColor = False
        '
        'Btn_Right
        '
        Me.Btn_Right.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Right.BackgroundImage = CType(resources.GetObject("Btn_Right.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Right.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Btn_Right.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Right.FlatAppearance.BorderSize = 0
        Me.Btn_Right.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Right.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Right.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Right.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Right.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Right.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Right.Location = New System.Drawing.Point(559, 66)
        Me.Btn_Right.MaximumSize = New System.Drawing.Size(42, 44)
        Me.Btn_Right.MinimumSize = New System.Drawing.Size(42, 44)
        Me.Btn_Right.Name = "Btn_Right"
        Me.Btn_Right.Size = New System.Drawing.Size(42, 44)
        Me.Btn_Right.TabIndex = 65
        Me.Btn_Right.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Right.UseVisualStyleBackColor = False
        '
        'Btn_Left
        '
        Me.Btn_Left.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Left.BackgroundImage = CType(resources.GetObject("Btn_Left.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Btn_Left.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Left.FlatAppearance.BorderSize = 0
        Me.Btn_Left.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Left.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Left.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Left.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Left.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Left.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Left.Location = New System.Drawing.Point(287, 66)
        Me.Btn_Left.MaximumSize = New System.Drawing.Size(42, 44)
        Me.Btn_Left.MinimumSize = New System.Drawing.Size(42, 44)
        Me.Btn_Left.Name = "Btn_Left"
        Me.Btn_Left.Size = New System.Drawing.Size(42, 44)
        Me.Btn_Left.TabIndex = 64
        Me.Btn_Left.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Left.UseVisualStyleBackColor = False
        '
        'Btn_Forward
        '
        Me.Btn_Forward.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn_Forward.BackgroundImage = CType(resources.GetObject("Btn_Forward.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Forward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Btn_Forward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Forward.FlatAppearance.BorderSize = 0
        Me.Btn_Forward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Forward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Forward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Forward.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Forward.Location = New System.Drawing.Point(814, 12)
        Me.Btn_Forward.MaximumSize = New System.Drawing.Size(53, 39)
        Me.Btn_Forward.MinimumSize = New System.Drawing.Size(53, 39)
        Me.Btn_Forward.Name = "Btn_Forward"
        Me.Btn_Forward.Size = New System.Drawing.Size(53, 39)
        Me.Btn_Forward.TabIndex = 63
        Me.Btn_Forward.Tag = "Siguiente Ronda"
        Me.Btn_Forward.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Forward.UseVisualStyleBackColor = False
        '
        'Btn_Answer5
        '
        Me.Btn_Answer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Answer5.BackgroundImage = CType(resources.GetObject("Btn_Answer5.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Answer5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Answer5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Answer5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Answer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Answer5.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Answer5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Answer5.Location = New System.Drawing.Point(511, 72)
        Me.Btn_Answer5.Name = "Btn_Answer5"
        Me.Btn_Answer5.Size = New System.Drawing.Size(36, 36)
        Me.Btn_Answer5.TabIndex = 62
        Me.Btn_Answer5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Answer5.UseVisualStyleBackColor = False
        '
        'Btn_Answer4
        '
        Me.Btn_Answer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Answer4.BackgroundImage = CType(resources.GetObject("Btn_Answer4.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Answer4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Answer4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Answer4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Answer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Answer4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Answer4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Answer4.Location = New System.Drawing.Point(469, 72)
        Me.Btn_Answer4.Name = "Btn_Answer4"
        Me.Btn_Answer4.Size = New System.Drawing.Size(36, 36)
        Me.Btn_Answer4.TabIndex = 61
        Me.Btn_Answer4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Answer4.UseVisualStyleBackColor = False
        '
        'Btn_Answer3
        '
        Me.Btn_Answer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Answer3.BackgroundImage = CType(resources.GetObject("Btn_Answer3.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Answer3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Answer3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Answer3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Answer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Answer3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Answer3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Answer3.Location = New System.Drawing.Point(427, 72)
        Me.Btn_Answer3.Name = "Btn_Answer3"
        Me.Btn_Answer3.Size = New System.Drawing.Size(36, 36)
        Me.Btn_Answer3.TabIndex = 60
        Me.Btn_Answer3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Answer3.UseVisualStyleBackColor = False
        '
        'Btn_Answer2
        '
        Me.Btn_Answer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Answer2.BackgroundImage = CType(resources.GetObject("Btn_Answer2.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Answer2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Answer2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Answer2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Answer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Answer2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Answer2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Answer2.Location = New System.Drawing.Point(385, 72)
        Me.Btn_Answer2.Name = "Btn_Answer2"
        Me.Btn_Answer2.Size = New System.Drawing.Size(36, 36)
        Me.Btn_Answer2.TabIndex = 59
        Me.Btn_Answer2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Answer2.UseVisualStyleBackColor = False
        '
        'Btn_Answer1
        '
        Me.Btn_Answer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Answer1.BackgroundImage = CType(resources.GetObject("Btn_Answer1.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Answer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Answer1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Answer1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Answer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Answer1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Answer1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Answer1.Location = New System.Drawing.Point(343, 72)
        Me.Btn_Answer1.Name = "Btn_Answer1"
        Me.Btn_Answer1.Size = New System.Drawing.Size(36, 36)
        Me.Btn_Answer1.TabIndex = 58
        Me.Btn_Answer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Answer1.UseVisualStyleBackColor = False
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
        Me.Btn_Plus.Location = New System.Drawing.Point(94, 67)
        Me.Btn_Plus.Name = "Btn_Plus"
        Me.Btn_Plus.Size = New System.Drawing.Size(45, 45)
        Me.Btn_Plus.TabIndex = 57
        Me.Btn_Plus.UseVisualStyleBackColor = False
        '
        'Btn_Back
        '
        Me.Btn_Back.BackColor = System.Drawing.Color.White
        Me.Btn_Back.BackgroundImage = CType(resources.GetObject("Btn_Back.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Btn_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back.FlatAppearance.BorderSize = 0
        Me.Btn_Back.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Btn_Back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Btn_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Back.ForeColor = System.Drawing.Color.OrangeRed
        Me.Btn_Back.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Back.Location = New System.Drawing.Point(33, 12)
        Me.Btn_Back.MaximumSize = New System.Drawing.Size(53, 39)
        Me.Btn_Back.MinimumSize = New System.Drawing.Size(53, 39)
        Me.Btn_Back.Name = "Btn_Back"
        Me.Btn_Back.Size = New System.Drawing.Size(53, 39)
        Me.Btn_Back.TabIndex = 56
        Me.Btn_Back.Tag = "Anterior Ronda"
        Me.Btn_Back.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Back.UseVisualStyleBackColor = False
        '
        'Btn_Configuracion
        '
        Me.Btn_Configuracion.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Configuracion.BackgroundImage = CType(resources.GetObject("Btn_Configuracion.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Configuracion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Configuracion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Configuracion.FlatAppearance.BorderSize = 0
        Me.Btn_Configuracion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Configuracion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Configuracion.Location = New System.Drawing.Point(145, 65)
        Me.Btn_Configuracion.Name = "Btn_Configuracion"
        Me.Btn_Configuracion.Size = New System.Drawing.Size(45, 45)
        Me.Btn_Configuracion.TabIndex = 55
        Me.Btn_Configuracion.UseVisualStyleBackColor = False
        '
        'Label_Pregunta
        '
        Me.Label_Pregunta.AutoEllipsis = True
        Me.Label_Pregunta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pregunta.ForeColor = System.Drawing.Color.White
        Me.Label_Pregunta.Location = New System.Drawing.Point(105, 7)
        Me.Label_Pregunta.MaximumSize = New System.Drawing.Size(688, 61)
        Me.Label_Pregunta.MinimumSize = New System.Drawing.Size(688, 61)
        Me.Label_Pregunta.Name = "Label_Pregunta"
        Me.Label_Pregunta.Size = New System.Drawing.Size(688, 61)
        Me.Label_Pregunta.TabIndex = 54
        Me.Label_Pregunta.Text = "100 Mexicanos Dijeron"
        Me.Label_Pregunta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_Error_Stop
        '
        Me.Timer_Error_Stop.Interval = 1000
        '
        'Timer_Stop
        '
        Me.Timer_Stop.Interval = 3500
        '
        'Error3_Campana
        '
        Me.Error3_Campana.Interval = 1000
        '
        'Timer_Termina
        '
        Me.Timer_Termina.Interval = 2000
        '
        'Timer_Completado
        '
        Me.Timer_Completado.Interval = 4000
        '
        'Timer_Win_Off
        '
        Me.Timer_Win_Off.Interval = 8000
        '
        'Timer_Resize1
        '
        Me.Timer_Resize1.Interval = 1
        '
        'Timer_Resize2
        '
        Me.Timer_Resize2.Interval = 1
        '
        'Timer_Resize3
        '
        Me.Timer_Resize3.Interval = 1
        '
        'Timer_Resize4
        '
        Me.Timer_Resize4.Interval = 1
        '
        'Timer_Resize5
        '
        Me.Timer_Resize5.Interval = 1
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SandyBrown
        Me.BackgroundImage = My.Resources.Resources.Máscara_Controles
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(905, 169)
        Me.Controls.Add(Me.Btn_Puntaje)
        Me.Controls.Add(Me.Btn_Risas)
        Me.Controls.Add(Me.Btn_Aplausos)
        Me.Controls.Add(Me.Light_Right)
        Me.Controls.Add(Me.Light_Left)
        Me.Controls.Add(Me.Btn_Salir)
        Me.Controls.Add(Me.Btn_Error1)
        Me.Controls.Add(Me.Btn_Start)
        Me.Controls.Add(Me.Btn_Right)
        Me.Controls.Add(Me.Btn_Left)
        Me.Controls.Add(Me.Btn_Forward)
        Me.Controls.Add(Me.Btn_Answer5)
        Me.Controls.Add(Me.Btn_Answer4)
        Me.Controls.Add(Me.Btn_Answer3)
        Me.Controls.Add(Me.Btn_Answer2)
        Me.Controls.Add(Me.Btn_Answer1)
        Me.Controls.Add(Me.Btn_Plus)
        Me.Controls.Add(Me.Btn_Back)
        Me.Controls.Add(Me.Btn_Configuracion)
        Me.Controls.Add(Me.Label_Pregunta)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Text = "Controles"
        Me.ResumeLayout(False)

    End Sub

End Class
