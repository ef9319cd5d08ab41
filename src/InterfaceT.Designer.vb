Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SL0 = New System.Windows.Forms.CheckBox()
        Me.SL1 = New System.Windows.Forms.CheckBox()
        Me.SL2 = New System.Windows.Forms.CheckBox()
        Me.SL3 = New System.Windows.Forms.CheckBox()
        Me.SL4 = New System.Windows.Forms.CheckBox()
        Me.SL5 = New System.Windows.Forms.CheckBox()
        Me.SL6 = New System.Windows.Forms.CheckBox()
        Me.SL7 = New System.Windows.Forms.CheckBox()
        Me.ET0 = New System.Windows.Forms.CheckBox()
        Me.ET1 = New System.Windows.Forms.CheckBox()
        Me.ET2 = New System.Windows.Forms.CheckBox()
        Me.ET3 = New System.Windows.Forms.CheckBox()
        Me.ET4 = New System.Windows.Forms.CheckBox()
        Me.ET5 = New System.Windows.Forms.CheckBox()
        Me.ET6 = New System.Windows.Forms.CheckBox()
        Me.ET7 = New System.Windows.Forms.CheckBox()
        Me.SL0_txt = New System.Windows.Forms.Label()
        Me.SL1_txt = New System.Windows.Forms.Label()
        Me.SL2_txt = New System.Windows.Forms.Label()
        Me.SL3_txt = New System.Windows.Forms.Label()
        Me.SL4_txt = New System.Windows.Forms.Label()
        Me.SL5_txt = New System.Windows.Forms.Label()
        Me.SL6_txt = New System.Windows.Forms.Label()
        Me.SL7_txt = New System.Windows.Forms.Label()
        Me.EL0 = New System.Windows.Forms.CheckBox()
        Me.EL0_txt = New System.Windows.Forms.Label()
        Me.EL1 = New System.Windows.Forms.CheckBox()
        Me.EL1_txt = New System.Windows.Forms.Label()
        Me.EL2 = New System.Windows.Forms.CheckBox()
        Me.EL2_txt = New System.Windows.Forms.Label()
        Me.EL3 = New System.Windows.Forms.CheckBox()
        Me.EL3_txt = New System.Windows.Forms.Label()
        Me.EL4 = New System.Windows.Forms.CheckBox()
        Me.EL4_txt = New System.Windows.Forms.Label()
        Me.EL5 = New System.Windows.Forms.CheckBox()
        Me.EL5_txt = New System.Windows.Forms.Label()
        Me.EL6 = New System.Windows.Forms.CheckBox()
        Me.EL6_txt = New System.Windows.Forms.Label()
        Me.EL7 = New System.Windows.Forms.CheckBox()
        Me.EL7_txt = New System.Windows.Forms.Label()
        Me.Nom_Objet = New System.Windows.Forms.Label()
        Me.Status_Inter = New System.Windows.Forms.Label()
        Me.ET0_txt = New System.Windows.Forms.Label()
        Me.ET1_txt = New System.Windows.Forms.Label()
        Me.ET2_txt = New System.Windows.Forms.Label()
        Me.ET3_txt = New System.Windows.Forms.Label()
        Me.ET4_txt = New System.Windows.Forms.Label()
        Me.ET5_txt = New System.Windows.Forms.Label()
        Me.ET6_txt = New System.Windows.Forms.Label()
        Me.ET7_txt = New System.Windows.Forms.Label()
        Me.EA0_txt = New System.Windows.Forms.Label()
        Me.EA1_txt = New System.Windows.Forms.Label()
        Me.EA2_txt = New System.Windows.Forms.Label()
        Me.EA3_txt = New System.Windows.Forms.Label()
        Me.EA4_txt = New System.Windows.Forms.Label()
        Me.EA5_txt = New System.Windows.Forms.Label()
        Me.EA6_txt = New System.Windows.Forms.Label()
        Me.EA7_txt = New System.Windows.Forms.Label()
        Me.num_serie_lib = New System.Windows.Forms.Label()
        Me.num_serie_liste = New System.Windows.Forms.ComboBox()
        Me.Nom_interface = New System.Windows.Forms.Label()
        Me.Nom_Interface1 = New System.Windows.Forms.Label()
        Me.Interface_connectee = New System.Windows.Forms.CheckBox()
        Me.Num_Serie = New System.Windows.Forms.Label()
        Me.EA0 = New System.Windows.Forms.Label()
        Me.EA1 = New System.Windows.Forms.Label()
        Me.EA2 = New System.Windows.Forms.Label()
        Me.EA3 = New System.Windows.Forms.Label()
        Me.EA4 = New System.Windows.Forms.Label()
        Me.EA5 = New System.Windows.Forms.Label()
        Me.EA6 = New System.Windows.Forms.Label()
        Me.EA7 = New System.Windows.Forms.Label()
        Me.sl0_lib = New System.Windows.Forms.Label()
        Me.SL0_set = New System.Windows.Forms.ComboBox()
        Me.sl1_lib = New System.Windows.Forms.Label()
        Me.SL1_set = New System.Windows.Forms.ComboBox()
        Me.sl2_lib = New System.Windows.Forms.Label()
        Me.SL2_set = New System.Windows.Forms.ComboBox()
        Me.sl3_lib = New System.Windows.Forms.Label()
        Me.SL3_set = New System.Windows.Forms.ComboBox()
        Me.sl4_lib = New System.Windows.Forms.Label()
        Me.SL4_set = New System.Windows.Forms.ComboBox()
        Me.sl5_lib = New System.Windows.Forms.Label()
        Me.SL5_set = New System.Windows.Forms.ComboBox()
        Me.sl6_lib = New System.Windows.Forms.Label()
        Me.SL6_set = New System.Windows.Forms.ComboBox()
        Me.sl7_lib = New System.Windows.Forms.Label()
        Me.SL7_set = New System.Windows.Forms.ComboBox()
        Me.Pos_X = New System.Windows.Forms.Label()
        Me.Pos_Y = New System.Windows.Forms.Label()
        Me.Obj_SL = New System.Windows.Forms.Label()
        Me.Indicateur_SL = New System.Windows.Forms.Label()
        Me.Analog_Subject_Out_P = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ET7_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET6_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET5_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET4_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET3_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET2_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET1_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ET0_cosse = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.T2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.T3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sequenceur = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_P = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SL0
        '
        Me.SL0.Location = New System.Drawing.Point(8, 2)
        Me.SL0.Name = "SL0"
        Me.SL0.Size = New System.Drawing.Size(14, 14)
        Me.SL0.TabIndex = 1
        Me.SL0.Text = "SL0"
        Me.SL0.UseVisualStyleBackColor = True
        '
        'SL1
        '
        Me.SL1.Location = New System.Drawing.Point(37, 2)
        Me.SL1.Name = "SL1"
        Me.SL1.Size = New System.Drawing.Size(14, 14)
        Me.SL1.TabIndex = 2
        Me.SL1.Text = "SL1"
        Me.SL1.UseVisualStyleBackColor = True
        '
        'SL2
        '
        Me.SL2.Location = New System.Drawing.Point(66, 2)
        Me.SL2.Name = "SL2"
        Me.SL2.Size = New System.Drawing.Size(14, 14)
        Me.SL2.TabIndex = 3
        Me.SL2.Text = "SL2"
        Me.SL2.UseVisualStyleBackColor = True
        '
        'SL3
        '
        Me.SL3.Location = New System.Drawing.Point(95, 2)
        Me.SL3.Name = "SL3"
        Me.SL3.Size = New System.Drawing.Size(14, 14)
        Me.SL3.TabIndex = 4
        Me.SL3.Text = "SL3"
        Me.SL3.UseVisualStyleBackColor = True
        '
        'SL4
        '
        Me.SL4.Location = New System.Drawing.Point(124, 2)
        Me.SL4.Name = "SL4"
        Me.SL4.Size = New System.Drawing.Size(14, 14)
        Me.SL4.TabIndex = 5
        Me.SL4.Text = "SL4"
        Me.SL4.UseVisualStyleBackColor = True
        '
        'SL5
        '
        Me.SL5.Location = New System.Drawing.Point(153, 2)
        Me.SL5.Name = "SL5"
        Me.SL5.Size = New System.Drawing.Size(14, 14)
        Me.SL5.TabIndex = 6
        Me.SL5.Text = "SL5"
        Me.SL5.UseVisualStyleBackColor = True
        '
        'SL6
        '
        Me.SL6.Location = New System.Drawing.Point(182, 2)
        Me.SL6.Name = "SL6"
        Me.SL6.Size = New System.Drawing.Size(14, 14)
        Me.SL6.TabIndex = 7
        Me.SL6.Text = "SL6"
        Me.SL6.UseVisualStyleBackColor = True
        '
        'SL7
        '
        Me.SL7.Location = New System.Drawing.Point(211, 2)
        Me.SL7.Name = "SL7"
        Me.SL7.Size = New System.Drawing.Size(14, 14)
        Me.SL7.TabIndex = 8
        Me.SL7.Text = "SL7"
        Me.SL7.UseVisualStyleBackColor = True
        '
        'ET0
        '
        Me.ET0.Location = New System.Drawing.Point(23, 2)
        Me.ET0.Name = "ET0"
        Me.ET0.Size = New System.Drawing.Size(14, 14)
        Me.ET0.TabIndex = 9
        Me.ET0.UseVisualStyleBackColor = True
        '
        'ET1
        '
        Me.ET1.Location = New System.Drawing.Point(52, 2)
        Me.ET1.Name = "ET1"
        Me.ET1.Size = New System.Drawing.Size(14, 14)
        Me.ET1.TabIndex = 10
        Me.ET1.UseVisualStyleBackColor = True
        '
        'ET2
        '
        Me.ET2.Location = New System.Drawing.Point(81, 2)
        Me.ET2.Name = "ET2"
        Me.ET2.Size = New System.Drawing.Size(14, 14)
        Me.ET2.TabIndex = 11
        Me.ET2.UseVisualStyleBackColor = True
        '
        'ET3
        '
        Me.ET3.Location = New System.Drawing.Point(110, 2)
        Me.ET3.Name = "ET3"
        Me.ET3.Size = New System.Drawing.Size(14, 14)
        Me.ET3.TabIndex = 12
        Me.ET3.UseVisualStyleBackColor = True
        '
        'ET4
        '
        Me.ET4.Location = New System.Drawing.Point(139, 2)
        Me.ET4.Name = "ET4"
        Me.ET4.Size = New System.Drawing.Size(14, 14)
        Me.ET4.TabIndex = 13
        Me.ET4.UseVisualStyleBackColor = True
        '
        'ET5
        '
        Me.ET5.Location = New System.Drawing.Point(168, 2)
        Me.ET5.Name = "ET5"
        Me.ET5.Size = New System.Drawing.Size(14, 14)
        Me.ET5.TabIndex = 14
        Me.ET5.UseVisualStyleBackColor = True
        '
        'ET6
        '
        Me.ET6.Location = New System.Drawing.Point(197, 2)
        Me.ET6.Name = "ET6"
        Me.ET6.Size = New System.Drawing.Size(14, 14)
        Me.ET6.TabIndex = 15
        Me.ET6.UseVisualStyleBackColor = True
        '
        'ET7
        '
        Me.ET7.Location = New System.Drawing.Point(226, 2)
        Me.ET7.Name = "ET7"
        Me.ET7.Size = New System.Drawing.Size(14, 14)
        Me.ET7.TabIndex = 16
        Me.ET7.UseVisualStyleBackColor = True
        '
        'SL0_txt
        '
        Me.SL0_txt.AllowDrop = True
        Me.SL0_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL0_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL0_txt.Location = New System.Drawing.Point(1, 17)
        Me.SL0_txt.Name = "SL0_txt"
        Me.SL0_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL0_txt.TabIndex = 17
        '
        'SL1_txt
        '
        Me.SL1_txt.AllowDrop = True
        Me.SL1_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL1_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL1_txt.Location = New System.Drawing.Point(30, 17)
        Me.SL1_txt.Name = "SL1_txt"
        Me.SL1_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL1_txt.TabIndex = 18
        '
        'SL2_txt
        '
        Me.SL2_txt.AllowDrop = True
        Me.SL2_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL2_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL2_txt.Location = New System.Drawing.Point(59, 17)
        Me.SL2_txt.Name = "SL2_txt"
        Me.SL2_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL2_txt.TabIndex = 19
        '
        'SL3_txt
        '
        Me.SL3_txt.AllowDrop = True
        Me.SL3_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL3_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL3_txt.Location = New System.Drawing.Point(88, 17)
        Me.SL3_txt.Name = "SL3_txt"
        Me.SL3_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL3_txt.TabIndex = 20
        '
        'SL4_txt
        '
        Me.SL4_txt.AllowDrop = True
        Me.SL4_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL4_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL4_txt.Location = New System.Drawing.Point(117, 17)
        Me.SL4_txt.Name = "SL4_txt"
        Me.SL4_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL4_txt.TabIndex = 21
        '
        'SL5_txt
        '
        Me.SL5_txt.AllowDrop = True
        Me.SL5_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL5_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL5_txt.Location = New System.Drawing.Point(146, 17)
        Me.SL5_txt.Name = "SL5_txt"
        Me.SL5_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL5_txt.TabIndex = 22
        '
        'SL6_txt
        '
        Me.SL6_txt.AllowDrop = True
        Me.SL6_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL6_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL6_txt.Location = New System.Drawing.Point(175, 17)
        Me.SL6_txt.Name = "SL6_txt"
        Me.SL6_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL6_txt.TabIndex = 23
        '
        'SL7_txt
        '
        Me.SL7_txt.AllowDrop = True
        Me.SL7_txt.BackColor = System.Drawing.Color.Thistle
        Me.SL7_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SL7_txt.Location = New System.Drawing.Point(204, 17)
        Me.SL7_txt.Name = "SL7_txt"
        Me.SL7_txt.Size = New System.Drawing.Size(28, 12)
        Me.SL7_txt.TabIndex = 24
        '
        'EL0
        '
        Me.EL0.Location = New System.Drawing.Point(1, 30)
        Me.EL0.Name = "EL0"
        Me.EL0.Size = New System.Drawing.Size(14, 14)
        Me.EL0.TabIndex = 25
        Me.EL0.UseVisualStyleBackColor = True
        '
        'EL0_txt
        '
        Me.EL0_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL0_txt.Location = New System.Drawing.Point(15, 31)
        Me.EL0_txt.Name = "EL0_txt"
        Me.EL0_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL0_txt.TabIndex = 26
        Me.EL0_txt.Text = "EL0"
        '
        'EL1
        '
        Me.EL1.Location = New System.Drawing.Point(1, 44)
        Me.EL1.Name = "EL1"
        Me.EL1.Size = New System.Drawing.Size(14, 14)
        Me.EL1.TabIndex = 27
        Me.EL1.UseVisualStyleBackColor = True
        '
        'EL1_txt
        '
        Me.EL1_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL1_txt.Location = New System.Drawing.Point(15, 45)
        Me.EL1_txt.Name = "EL1_txt"
        Me.EL1_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL1_txt.TabIndex = 28
        Me.EL1_txt.Text = "EL1"
        '
        'EL2
        '
        Me.EL2.Location = New System.Drawing.Point(1, 58)
        Me.EL2.Name = "EL2"
        Me.EL2.Size = New System.Drawing.Size(14, 14)
        Me.EL2.TabIndex = 29
        Me.EL2.UseVisualStyleBackColor = True
        '
        'EL2_txt
        '
        Me.EL2_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL2_txt.Location = New System.Drawing.Point(15, 59)
        Me.EL2_txt.Name = "EL2_txt"
        Me.EL2_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL2_txt.TabIndex = 30
        Me.EL2_txt.Text = "EL2"
        '
        'EL3
        '
        Me.EL3.Location = New System.Drawing.Point(1, 72)
        Me.EL3.Name = "EL3"
        Me.EL3.Size = New System.Drawing.Size(14, 14)
        Me.EL3.TabIndex = 31
        Me.EL3.UseVisualStyleBackColor = True
        '
        'EL3_txt
        '
        Me.EL3_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL3_txt.Location = New System.Drawing.Point(15, 73)
        Me.EL3_txt.Name = "EL3_txt"
        Me.EL3_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL3_txt.TabIndex = 32
        Me.EL3_txt.Text = "EL3"
        '
        'EL4
        '
        Me.EL4.Location = New System.Drawing.Point(219, 30)
        Me.EL4.Name = "EL4"
        Me.EL4.Size = New System.Drawing.Size(14, 14)
        Me.EL4.TabIndex = 33
        Me.EL4.UseVisualStyleBackColor = True
        '
        'EL4_txt
        '
        Me.EL4_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL4_txt.Location = New System.Drawing.Point(193, 31)
        Me.EL4_txt.Name = "EL4_txt"
        Me.EL4_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL4_txt.TabIndex = 34
        Me.EL4_txt.Text = "EL4"
        Me.EL4_txt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EL5
        '
        Me.EL5.Location = New System.Drawing.Point(219, 44)
        Me.EL5.Name = "EL5"
        Me.EL5.Size = New System.Drawing.Size(14, 14)
        Me.EL5.TabIndex = 35
        Me.EL5.UseVisualStyleBackColor = True
        '
        'EL5_txt
        '
        Me.EL5_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL5_txt.Location = New System.Drawing.Point(193, 45)
        Me.EL5_txt.Name = "EL5_txt"
        Me.EL5_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL5_txt.TabIndex = 36
        Me.EL5_txt.Text = "EL5"
        Me.EL5_txt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EL6
        '
        Me.EL6.Location = New System.Drawing.Point(219, 58)
        Me.EL6.Name = "EL6"
        Me.EL6.Size = New System.Drawing.Size(14, 14)
        Me.EL6.TabIndex = 37
        Me.EL6.UseVisualStyleBackColor = True
        '
        'EL6_txt
        '
        Me.EL6_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL6_txt.Location = New System.Drawing.Point(193, 59)
        Me.EL6_txt.Name = "EL6_txt"
        Me.EL6_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL6_txt.TabIndex = 38
        Me.EL6_txt.Text = "EL6"
        Me.EL6_txt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EL7
        '
        Me.EL7.Location = New System.Drawing.Point(219, 72)
        Me.EL7.Name = "EL7"
        Me.EL7.Size = New System.Drawing.Size(14, 14)
        Me.EL7.TabIndex = 39
        Me.EL7.UseVisualStyleBackColor = True
        '
        'EL7_txt
        '
        Me.EL7_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL7_txt.Location = New System.Drawing.Point(193, 73)
        Me.EL7_txt.Name = "EL7_txt"
        Me.EL7_txt.Size = New System.Drawing.Size(26, 12)
        Me.EL7_txt.TabIndex = 40
        Me.EL7_txt.Text = "EL7"
        Me.EL7_txt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Nom_Objet
        '
        Me.Nom_Objet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom_Objet.Location = New System.Drawing.Point(44, 32)
        Me.Nom_Objet.Name = "Nom_Objet"
        Me.Nom_Objet.Size = New System.Drawing.Size(146, 16)
        Me.Nom_Objet.TabIndex = 41
        Me.Nom_Objet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Status_Inter
        '
        Me.Status_Inter.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_Inter.Location = New System.Drawing.Point(44, 50)
        Me.Status_Inter.Name = "Status_Inter"
        Me.Status_Inter.Size = New System.Drawing.Size(146, 14)
        Me.Status_Inter.TabIndex = 42
        Me.Status_Inter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ET0_txt
        '
        Me.ET0_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET0_txt.Location = New System.Drawing.Point(44, 67)
        Me.ET0_txt.Name = "ET0_txt"
        Me.ET0_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET0_txt.TabIndex = 43
        Me.ET0_txt.Text = "ET0"
        '
        'ET1_txt
        '
        Me.ET1_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET1_txt.Location = New System.Drawing.Point(62, 67)
        Me.ET1_txt.Name = "ET1_txt"
        Me.ET1_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET1_txt.TabIndex = 44
        Me.ET1_txt.Text = "ET1"
        '
        'ET2_txt
        '
        Me.ET2_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET2_txt.Location = New System.Drawing.Point(80, 67)
        Me.ET2_txt.Name = "ET2_txt"
        Me.ET2_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET2_txt.TabIndex = 45
        Me.ET2_txt.Text = "ET2"
        '
        'ET3_txt
        '
        Me.ET3_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET3_txt.Location = New System.Drawing.Point(98, 67)
        Me.ET3_txt.Name = "ET3_txt"
        Me.ET3_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET3_txt.TabIndex = 46
        Me.ET3_txt.Text = "ET3"
        '
        'ET4_txt
        '
        Me.ET4_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET4_txt.Location = New System.Drawing.Point(116, 67)
        Me.ET4_txt.Name = "ET4_txt"
        Me.ET4_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET4_txt.TabIndex = 47
        Me.ET4_txt.Text = "ET4"
        '
        'ET5_txt
        '
        Me.ET5_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET5_txt.Location = New System.Drawing.Point(134, 67)
        Me.ET5_txt.Name = "ET5_txt"
        Me.ET5_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET5_txt.TabIndex = 48
        Me.ET5_txt.Text = "ET5"
        '
        'ET6_txt
        '
        Me.ET6_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET6_txt.Location = New System.Drawing.Point(152, 67)
        Me.ET6_txt.Name = "ET6_txt"
        Me.ET6_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET6_txt.TabIndex = 49
        Me.ET6_txt.Text = "ET6"
        '
        'ET7_txt
        '
        Me.ET7_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET7_txt.Location = New System.Drawing.Point(170, 67)
        Me.ET7_txt.Name = "ET7_txt"
        Me.ET7_txt.Size = New System.Drawing.Size(18, 12)
        Me.ET7_txt.TabIndex = 50
        Me.ET7_txt.Text = "ET7"
        '
        'EA0_txt
        '
        Me.EA0_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA0_txt.Location = New System.Drawing.Point(1, 84)
        Me.EA0_txt.Name = "EA0_txt"
        Me.EA0_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA0_txt.TabIndex = 51
        Me.EA0_txt.Text = "EA0"
        Me.EA0_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA1_txt
        '
        Me.EA1_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA1_txt.Location = New System.Drawing.Point(30, 84)
        Me.EA1_txt.Name = "EA1_txt"
        Me.EA1_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA1_txt.TabIndex = 52
        Me.EA1_txt.Text = "EA1"
        Me.EA1_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA2_txt
        '
        Me.EA2_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA2_txt.Location = New System.Drawing.Point(59, 84)
        Me.EA2_txt.Name = "EA2_txt"
        Me.EA2_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA2_txt.TabIndex = 53
        Me.EA2_txt.Text = "EA2"
        Me.EA2_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA3_txt
        '
        Me.EA3_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA3_txt.Location = New System.Drawing.Point(88, 84)
        Me.EA3_txt.Name = "EA3_txt"
        Me.EA3_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA3_txt.TabIndex = 54
        Me.EA3_txt.Text = "EA3"
        Me.EA3_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA4_txt
        '
        Me.EA4_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA4_txt.Location = New System.Drawing.Point(117, 84)
        Me.EA4_txt.Name = "EA4_txt"
        Me.EA4_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA4_txt.TabIndex = 55
        Me.EA4_txt.Text = "EA4"
        Me.EA4_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA5_txt
        '
        Me.EA5_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA5_txt.Location = New System.Drawing.Point(146, 84)
        Me.EA5_txt.Name = "EA5_txt"
        Me.EA5_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA5_txt.TabIndex = 56
        Me.EA5_txt.Text = "EA5"
        Me.EA5_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA6_txt
        '
        Me.EA6_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA6_txt.Location = New System.Drawing.Point(175, 84)
        Me.EA6_txt.Name = "EA6_txt"
        Me.EA6_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA6_txt.TabIndex = 57
        Me.EA6_txt.Text = "EA6"
        Me.EA6_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EA7_txt
        '
        Me.EA7_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA7_txt.Location = New System.Drawing.Point(204, 84)
        Me.EA7_txt.Name = "EA7_txt"
        Me.EA7_txt.Size = New System.Drawing.Size(28, 12)
        Me.EA7_txt.TabIndex = 58
        Me.EA7_txt.Text = "EA7"
        Me.EA7_txt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'num_serie_lib
        '
        Me.num_serie_lib.Location = New System.Drawing.Point(4, 105)
        Me.num_serie_lib.Name = "num_serie_lib"
        Me.num_serie_lib.Size = New System.Drawing.Size(60, 16)
        Me.num_serie_lib.TabIndex = 59
        Me.num_serie_lib.Text = "Carte :"
        '
        'num_serie_liste
        '
        Me.num_serie_liste.Enabled = False
        Me.num_serie_liste.FormattingEnabled = True
        Me.num_serie_liste.Location = New System.Drawing.Point(66, 102)
        Me.num_serie_liste.Name = "num_serie_liste"
        Me.num_serie_liste.Size = New System.Drawing.Size(160, 21)
        Me.num_serie_liste.TabIndex = 60
        '
        'Nom_interface
        '
        Me.Nom_interface.Location = New System.Drawing.Point(4, 127)
        Me.Nom_interface.Name = "Nom_interface"
        Me.Nom_interface.Size = New System.Drawing.Size(60, 16)
        Me.Nom_interface.TabIndex = 61
        Me.Nom_interface.Text = "Fenêtre :"
        '
        'Nom_Interface1
        '
        Me.Nom_Interface1.Location = New System.Drawing.Point(66, 127)
        Me.Nom_Interface1.Name = "Nom_Interface1"
        Me.Nom_Interface1.Size = New System.Drawing.Size(160, 16)
        Me.Nom_Interface1.TabIndex = 62
        '
        'Interface_connectee
        '
        Me.Interface_connectee.Enabled = False
        Me.Interface_connectee.Location = New System.Drawing.Point(4, 146)
        Me.Interface_connectee.Name = "Interface_connectee"
        Me.Interface_connectee.Size = New System.Drawing.Size(120, 17)
        Me.Interface_connectee.TabIndex = 63
        Me.Interface_connectee.Text = "Connectée"
        Me.Interface_connectee.UseVisualStyleBackColor = True
        '
        'Num_Serie
        '
        Me.Num_Serie.Location = New System.Drawing.Point(130, 147)
        Me.Num_Serie.Name = "Num_Serie"
        Me.Num_Serie.Size = New System.Drawing.Size(96, 16)
        Me.Num_Serie.TabIndex = 64
        '
        'EA0
        '
        Me.EA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA0.Location = New System.Drawing.Point(1, 168)
        Me.EA0.Name = "EA0"
        Me.EA0.Size = New System.Drawing.Size(28, 13)
        Me.EA0.TabIndex = 65
        Me.EA0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA1
        '
        Me.EA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA1.Location = New System.Drawing.Point(30, 168)
        Me.EA1.Name = "EA1"
        Me.EA1.Size = New System.Drawing.Size(28, 13)
        Me.EA1.TabIndex = 66
        Me.EA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA2
        '
        Me.EA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA2.Location = New System.Drawing.Point(59, 168)
        Me.EA2.Name = "EA2"
        Me.EA2.Size = New System.Drawing.Size(28, 13)
        Me.EA2.TabIndex = 67
        Me.EA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA3
        '
        Me.EA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA3.Location = New System.Drawing.Point(88, 168)
        Me.EA3.Name = "EA3"
        Me.EA3.Size = New System.Drawing.Size(28, 13)
        Me.EA3.TabIndex = 68
        Me.EA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA4
        '
        Me.EA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA4.Location = New System.Drawing.Point(117, 168)
        Me.EA4.Name = "EA4"
        Me.EA4.Size = New System.Drawing.Size(28, 13)
        Me.EA4.TabIndex = 69
        Me.EA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA5
        '
        Me.EA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA5.Location = New System.Drawing.Point(146, 168)
        Me.EA5.Name = "EA5"
        Me.EA5.Size = New System.Drawing.Size(28, 13)
        Me.EA5.TabIndex = 70
        Me.EA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA6
        '
        Me.EA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA6.Location = New System.Drawing.Point(175, 168)
        Me.EA6.Name = "EA6"
        Me.EA6.Size = New System.Drawing.Size(28, 13)
        Me.EA6.TabIndex = 71
        Me.EA6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA7
        '
        Me.EA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EA7.Location = New System.Drawing.Point(204, 168)
        Me.EA7.Name = "EA7"
        Me.EA7.Size = New System.Drawing.Size(28, 13)
        Me.EA7.TabIndex = 72
        Me.EA7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sl0_lib
        '
        Me.sl0_lib.Location = New System.Drawing.Point(4, 193)
        Me.sl0_lib.Name = "sl0_lib"
        Me.sl0_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl0_lib.TabIndex = 73
        Me.sl0_lib.Text = "SL0 :"
        '
        'SL0_set
        '
        Me.SL0_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL0_set.FormattingEnabled = True
        Me.SL0_set.Location = New System.Drawing.Point(48, 190)
        Me.SL0_set.Name = "SL0_set"
        Me.SL0_set.Size = New System.Drawing.Size(178, 21)
        Me.SL0_set.TabIndex = 74
        '
        'sl1_lib
        '
        Me.sl1_lib.Location = New System.Drawing.Point(4, 215)
        Me.sl1_lib.Name = "sl1_lib"
        Me.sl1_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl1_lib.TabIndex = 75
        Me.sl1_lib.Text = "SL1 :"
        '
        'SL1_set
        '
        Me.SL1_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL1_set.FormattingEnabled = True
        Me.SL1_set.Location = New System.Drawing.Point(48, 212)
        Me.SL1_set.Name = "SL1_set"
        Me.SL1_set.Size = New System.Drawing.Size(178, 21)
        Me.SL1_set.TabIndex = 76
        '
        'sl2_lib
        '
        Me.sl2_lib.Location = New System.Drawing.Point(4, 237)
        Me.sl2_lib.Name = "sl2_lib"
        Me.sl2_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl2_lib.TabIndex = 77
        Me.sl2_lib.Text = "SL2 :"
        '
        'SL2_set
        '
        Me.SL2_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL2_set.FormattingEnabled = True
        Me.SL2_set.Location = New System.Drawing.Point(48, 234)
        Me.SL2_set.Name = "SL2_set"
        Me.SL2_set.Size = New System.Drawing.Size(178, 21)
        Me.SL2_set.TabIndex = 78
        '
        'sl3_lib
        '
        Me.sl3_lib.Location = New System.Drawing.Point(4, 259)
        Me.sl3_lib.Name = "sl3_lib"
        Me.sl3_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl3_lib.TabIndex = 79
        Me.sl3_lib.Text = "SL3 :"
        '
        'SL3_set
        '
        Me.SL3_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL3_set.FormattingEnabled = True
        Me.SL3_set.Location = New System.Drawing.Point(48, 256)
        Me.SL3_set.Name = "SL3_set"
        Me.SL3_set.Size = New System.Drawing.Size(178, 21)
        Me.SL3_set.TabIndex = 80
        '
        'sl4_lib
        '
        Me.sl4_lib.Location = New System.Drawing.Point(4, 281)
        Me.sl4_lib.Name = "sl4_lib"
        Me.sl4_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl4_lib.TabIndex = 81
        Me.sl4_lib.Text = "SL4 :"
        '
        'SL4_set
        '
        Me.SL4_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL4_set.FormattingEnabled = True
        Me.SL4_set.Location = New System.Drawing.Point(48, 278)
        Me.SL4_set.Name = "SL4_set"
        Me.SL4_set.Size = New System.Drawing.Size(178, 21)
        Me.SL4_set.TabIndex = 82
        '
        'sl5_lib
        '
        Me.sl5_lib.Location = New System.Drawing.Point(4, 303)
        Me.sl5_lib.Name = "sl5_lib"
        Me.sl5_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl5_lib.TabIndex = 83
        Me.sl5_lib.Text = "SL5 :"
        '
        'SL5_set
        '
        Me.SL5_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL5_set.FormattingEnabled = True
        Me.SL5_set.Location = New System.Drawing.Point(48, 300)
        Me.SL5_set.Name = "SL5_set"
        Me.SL5_set.Size = New System.Drawing.Size(178, 21)
        Me.SL5_set.TabIndex = 84
        '
        'sl6_lib
        '
        Me.sl6_lib.Location = New System.Drawing.Point(4, 325)
        Me.sl6_lib.Name = "sl6_lib"
        Me.sl6_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl6_lib.TabIndex = 85
        Me.sl6_lib.Text = "SL6 :"
        '
        'SL6_set
        '
        Me.SL6_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL6_set.FormattingEnabled = True
        Me.SL6_set.Location = New System.Drawing.Point(48, 322)
        Me.SL6_set.Name = "SL6_set"
        Me.SL6_set.Size = New System.Drawing.Size(178, 21)
        Me.SL6_set.TabIndex = 86
        '
        'sl7_lib
        '
        Me.sl7_lib.Location = New System.Drawing.Point(4, 347)
        Me.sl7_lib.Name = "sl7_lib"
        Me.sl7_lib.Size = New System.Drawing.Size(40, 16)
        Me.sl7_lib.TabIndex = 87
        Me.sl7_lib.Text = "SL7 :"
        '
        'SL7_set
        '
        Me.SL7_set.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SL7_set.FormattingEnabled = True
        Me.SL7_set.Location = New System.Drawing.Point(48, 344)
        Me.SL7_set.Name = "SL7_set"
        Me.SL7_set.Size = New System.Drawing.Size(178, 21)
        Me.SL7_set.TabIndex = 88
        '
        'Pos_X
        '
        Me.Pos_X.Location = New System.Drawing.Point(4, 380)
        Me.Pos_X.Name = "Pos_X"
        Me.Pos_X.Size = New System.Drawing.Size(34, 13)
        Me.Pos_X.TabIndex = 89
        Me.Pos_X.Text = "Pos_X"
        '
        'Pos_Y
        '
        Me.Pos_Y.Location = New System.Drawing.Point(40, 380)
        Me.Pos_Y.Name = "Pos_Y"
        Me.Pos_Y.Size = New System.Drawing.Size(34, 13)
        Me.Pos_Y.TabIndex = 90
        Me.Pos_Y.Text = "Pos_Y"
        '
        'Obj_SL
        '
        Me.Obj_SL.Location = New System.Drawing.Point(76, 380)
        Me.Obj_SL.Name = "Obj_SL"
        Me.Obj_SL.Size = New System.Drawing.Size(34, 13)
        Me.Obj_SL.TabIndex = 91
        Me.Obj_SL.Text = "Obj_SL"
        '
        'Indicateur_SL
        '
        Me.Indicateur_SL.Location = New System.Drawing.Point(112, 380)
        Me.Indicateur_SL.Name = "Indicateur_SL"
        Me.Indicateur_SL.Size = New System.Drawing.Size(34, 13)
        Me.Indicateur_SL.TabIndex = 92
        Me.Indicateur_SL.Text = "Indicateur_SL"
        '
        'Analog_Subject_Out_P
        '
        Me.Analog_Subject_Out_P.Location = New System.Drawing.Point(148, 380)
        Me.Analog_Subject_Out_P.Name = "Analog_Subject_Out_P"
        Me.Analog_Subject_Out_P.Size = New System.Drawing.Size(34, 13)
        Me.Analog_Subject_Out_P.TabIndex = 93
        Me.Analog_Subject_Out_P.Text = "Analog_Subject_Out_P"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ET7_cosse, Me.ET6_cosse, Me.ET5_cosse, Me.ET4_cosse, Me.ET3_cosse, Me.ET2_cosse, Me.ET1_cosse, Me.ET0_cosse, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(234, 375)
        Me.ShapeContainer1.TabIndex = 94
        Me.ShapeContainer1.TabStop = False
        '
        'ET7_cosse
        '
        Me.ET7_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET7_cosse.BorderWidth = 2
        Me.ET7_cosse.Name = "ET7_cosse"
        Me.ET7_cosse.X1 = 233
        Me.ET7_cosse.X2 = 233
        Me.ET7_cosse.Y1 = 0
        Me.ET7_cosse.Y2 = 2
        '
        'ET6_cosse
        '
        Me.ET6_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET6_cosse.BorderWidth = 2
        Me.ET6_cosse.Name = "ET6_cosse"
        Me.ET6_cosse.X1 = 204
        Me.ET6_cosse.X2 = 204
        Me.ET6_cosse.Y1 = 0
        Me.ET6_cosse.Y2 = 2
        '
        'ET5_cosse
        '
        Me.ET5_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET5_cosse.BorderWidth = 2
        Me.ET5_cosse.Name = "ET5_cosse"
        Me.ET5_cosse.X1 = 175
        Me.ET5_cosse.X2 = 175
        Me.ET5_cosse.Y1 = 0
        Me.ET5_cosse.Y2 = 2
        '
        'ET4_cosse
        '
        Me.ET4_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET4_cosse.BorderWidth = 2
        Me.ET4_cosse.Name = "ET4_cosse"
        Me.ET4_cosse.X1 = 146
        Me.ET4_cosse.X2 = 146
        Me.ET4_cosse.Y1 = 0
        Me.ET4_cosse.Y2 = 2
        '
        'ET3_cosse
        '
        Me.ET3_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET3_cosse.BorderWidth = 2
        Me.ET3_cosse.Name = "ET3_cosse"
        Me.ET3_cosse.X1 = 117
        Me.ET3_cosse.X2 = 117
        Me.ET3_cosse.Y1 = 0
        Me.ET3_cosse.Y2 = 2
        '
        'ET2_cosse
        '
        Me.ET2_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET2_cosse.BorderWidth = 2
        Me.ET2_cosse.Name = "ET2_cosse"
        Me.ET2_cosse.X1 = 88
        Me.ET2_cosse.X2 = 88
        Me.ET2_cosse.Y1 = 0
        Me.ET2_cosse.Y2 = 2
        '
        'ET1_cosse
        '
        Me.ET1_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET1_cosse.BorderWidth = 2
        Me.ET1_cosse.Name = "ET1_cosse"
        Me.ET1_cosse.X1 = 59
        Me.ET1_cosse.X2 = 59
        Me.ET1_cosse.Y1 = 0
        Me.ET1_cosse.Y2 = 2
        '
        'ET0_cosse
        '
        Me.ET0_cosse.BorderColor = System.Drawing.Color.GreenYellow
        Me.ET0_cosse.BorderWidth = 2
        Me.ET0_cosse.Name = "ET0_cosse"
        Me.ET0_cosse.X1 = 30
        Me.ET0_cosse.X2 = 30
        Me.ET0_cosse.Y1 = 0
        Me.ET0_cosse.Y2 = 2
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 234
        Me.LineShape2.Y1 = 186
        Me.LineShape2.Y2 = 186
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 234
        Me.LineShape1.Y1 = 98
        Me.LineShape1.Y2 = 98
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.T2ToolStripMenuItem, Me.ToolStripSeparator1, Me.T3ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 76)
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.TestToolStripMenuItem.Text = "Paramétrage"
        '
        'T2ToolStripMenuItem
        '
        Me.T2ToolStripMenuItem.Name = "T2ToolStripMenuItem"
        Me.T2ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.T2ToolStripMenuItem.Text = "Copier"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(131, 6)
        '
        'T3ToolStripMenuItem
        '
        Me.T3ToolStripMenuItem.Name = "T3ToolStripMenuItem"
        Me.T3ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.T3ToolStripMenuItem.Text = "Supprimer"
        '
        'Sequenceur
        '
        Me.Sequenceur.Interval = 300
        '
        'InterfaceT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(234, 375)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Analog_Subject_Out_P)
        Me.Controls.Add(Me.Indicateur_SL)
        Me.Controls.Add(Me.Obj_SL)
        Me.Controls.Add(Me.Pos_Y)
        Me.Controls.Add(Me.Pos_X)
        Me.Controls.Add(Me.SL7_set)
        Me.Controls.Add(Me.sl7_lib)
        Me.Controls.Add(Me.SL6_set)
        Me.Controls.Add(Me.sl6_lib)
        Me.Controls.Add(Me.SL5_set)
        Me.Controls.Add(Me.sl5_lib)
        Me.Controls.Add(Me.SL4_set)
        Me.Controls.Add(Me.sl4_lib)
        Me.Controls.Add(Me.SL3_set)
        Me.Controls.Add(Me.sl3_lib)
        Me.Controls.Add(Me.SL2_set)
        Me.Controls.Add(Me.sl2_lib)
        Me.Controls.Add(Me.SL1_set)
        Me.Controls.Add(Me.sl1_lib)
        Me.Controls.Add(Me.SL0_set)
        Me.Controls.Add(Me.sl0_lib)
        Me.Controls.Add(Me.EA7)
        Me.Controls.Add(Me.EA6)
        Me.Controls.Add(Me.EA5)
        Me.Controls.Add(Me.EA4)
        Me.Controls.Add(Me.EA3)
        Me.Controls.Add(Me.EA2)
        Me.Controls.Add(Me.EA1)
        Me.Controls.Add(Me.EA0)
        Me.Controls.Add(Me.Num_Serie)
        Me.Controls.Add(Me.Interface_connectee)
        Me.Controls.Add(Me.Nom_Interface1)
        Me.Controls.Add(Me.Nom_interface)
        Me.Controls.Add(Me.num_serie_liste)
        Me.Controls.Add(Me.num_serie_lib)
        Me.Controls.Add(Me.EA7_txt)
        Me.Controls.Add(Me.EA6_txt)
        Me.Controls.Add(Me.EA5_txt)
        Me.Controls.Add(Me.EA4_txt)
        Me.Controls.Add(Me.EA3_txt)
        Me.Controls.Add(Me.EA2_txt)
        Me.Controls.Add(Me.EA1_txt)
        Me.Controls.Add(Me.EA0_txt)
        Me.Controls.Add(Me.ET7_txt)
        Me.Controls.Add(Me.ET6_txt)
        Me.Controls.Add(Me.ET5_txt)
        Me.Controls.Add(Me.ET4_txt)
        Me.Controls.Add(Me.ET3_txt)
        Me.Controls.Add(Me.ET2_txt)
        Me.Controls.Add(Me.ET1_txt)
        Me.Controls.Add(Me.ET0_txt)
        Me.Controls.Add(Me.Status_Inter)
        Me.Controls.Add(Me.Nom_Objet)
        Me.Controls.Add(Me.EL7_txt)
        Me.Controls.Add(Me.EL7)
        Me.Controls.Add(Me.EL6_txt)
        Me.Controls.Add(Me.EL6)
        Me.Controls.Add(Me.EL5_txt)
        Me.Controls.Add(Me.EL5)
        Me.Controls.Add(Me.EL4_txt)
        Me.Controls.Add(Me.EL4)
        Me.Controls.Add(Me.EL3_txt)
        Me.Controls.Add(Me.EL3)
        Me.Controls.Add(Me.EL2_txt)
        Me.Controls.Add(Me.EL2)
        Me.Controls.Add(Me.EL1_txt)
        Me.Controls.Add(Me.EL1)
        Me.Controls.Add(Me.EL0_txt)
        Me.Controls.Add(Me.EL0)
        Me.Controls.Add(Me.SL7_txt)
        Me.Controls.Add(Me.SL6_txt)
        Me.Controls.Add(Me.SL5_txt)
        Me.Controls.Add(Me.SL4_txt)
        Me.Controls.Add(Me.SL3_txt)
        Me.Controls.Add(Me.SL2_txt)
        Me.Controls.Add(Me.SL1_txt)
        Me.Controls.Add(Me.SL0_txt)
        Me.Controls.Add(Me.ET7)
        Me.Controls.Add(Me.ET6)
        Me.Controls.Add(Me.ET5)
        Me.Controls.Add(Me.ET4)
        Me.Controls.Add(Me.ET3)
        Me.Controls.Add(Me.ET2)
        Me.Controls.Add(Me.ET1)
        Me.Controls.Add(Me.ET0)
        Me.Controls.Add(Me.SL7)
        Me.Controls.Add(Me.SL6)
        Me.Controls.Add(Me.SL5)
        Me.Controls.Add(Me.SL4)
        Me.Controls.Add(Me.SL3)
        Me.Controls.Add(Me.SL2)
        Me.Controls.Add(Me.SL1)
        Me.Controls.Add(Me.SL0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InterfaceT"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "InterfaceT"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Obj_SL As System.Windows.Forms.Label
    Friend WithEvents Indicateur_SL As System.Windows.Forms.Label
    Friend WithEvents Analog_Subject_Out_P As System.Windows.Forms.Label
    Friend WithEvents Timer_P As System.Windows.Forms.Timer
End Class
