<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Automate
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Num_Inter2 = New System.Windows.Forms.Label
        Me.Num_Inter1 = New System.Windows.Forms.Label
        Me.Status_Inter1 = New System.Windows.Forms.Label
        Me.Status_Inter2 = New System.Windows.Forms.Label
        Me.Tempo_Cnx = New System.Windows.Forms.Timer(Me.components)
        Me.Sequenceur = New System.Windows.Forms.Timer(Me.components)
        Me.au_top = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Status_Inter3 = New System.Windows.Forms.Label
        Me.Num_Inter3 = New System.Windows.Forms.Label
        Me.Config = New System.Windows.Forms.Button
        Me.Quitter = New System.Windows.Forms.Button
        Me.Shoot_Valve = New System.Windows.Forms.Button
        Me.Close_Valve = New System.Windows.Forms.Button
        Me.Prime_Valve = New System.Windows.Forms.Button
        Me.Feedstock_Valve = New System.Windows.Forms.Button
        Me.Current_Motor = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DS_Automate = New Acquisition.DataSet2
        Me.Shoot_Valve_cmd = New System.Windows.Forms.Label
        Me.Shoot_Valve_etat = New System.Windows.Forms.Label
        Me.Main_Motor = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Main_Motor_etat = New System.Windows.Forms.Label
        Me.Main_Motor_cmd = New System.Windows.Forms.Label
        Me.Close_Valve_etat = New System.Windows.Forms.Label
        Me.Close_Valve_cmd = New System.Windows.Forms.Label
        Me.Prime_Valve_etat = New System.Windows.Forms.Label
        Me.Prime_Valve_cmd = New System.Windows.Forms.Label
        Me.Feedstock_Valve_etat = New System.Windows.Forms.Label
        Me.Feedstock_Valve_cmd = New System.Windows.Forms.Label
        Me.Current_Motor_Unit = New System.Windows.Forms.Label
        Me.run = New System.Windows.Forms.Button
        Me.Cycle1 = New System.Windows.Forms.Timer(Me.components)
        Me.Tempo1 = New System.Windows.Forms.Timer(Me.components)
        Me.Feedstock_Valve_Delay_A = New System.Windows.Forms.Label
        Me.Prime_Valve_Delay_A = New System.Windows.Forms.Label
        Me.Close_Valve_Delay_A = New System.Windows.Forms.Label
        Me.Shoot_Valve_Delay_A = New System.Windows.Forms.Label
        Me.Shoot_Valve_Delay = New System.Windows.Forms.DateTimePicker
        Me.Close_Valve_Delay = New System.Windows.Forms.DateTimePicker
        Me.Prime_Valve_Delay = New System.Windows.Forms.DateTimePicker
        Me.Feedstock_Valve_Delay = New System.Windows.Forms.DateTimePicker
        Me.Delay1 = New System.Windows.Forms.Label
        Me.Delay1_Delay = New System.Windows.Forms.DateTimePicker
        Me.Delay1_Delay_A = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Main_Motor_Current_Threshold = New System.Windows.Forms.NumericUpDown
        Me.Cycle0 = New System.Windows.Forms.Timer(Me.components)
        Me.versionbeta = New System.Windows.Forms.Timer(Me.components)
        Me.Threshold = New System.Windows.Forms.Label
        Me.stop1 = New System.Windows.Forms.Button
        Me.Emergency_Stop = New System.Windows.Forms.Button
        Me.Shut_Down = New System.Windows.Forms.Button
        CType(Me.DS_Automate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Main_Motor_Current_Threshold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 233
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 239
        Me.Label4.Text = "Interface n°1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 240
        Me.Label5.Text = "Interface n°2"
        '
        'Num_Inter2
        '
        Me.Num_Inter2.AutoSize = True
        Me.Num_Inter2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Num_Inter2.Location = New System.Drawing.Point(78, 22)
        Me.Num_Inter2.Name = "Num_Inter2"
        Me.Num_Inter2.Size = New System.Drawing.Size(16, 13)
        Me.Num_Inter2.TabIndex = 251
        Me.Num_Inter2.Text = "   "
        '
        'Num_Inter1
        '
        Me.Num_Inter1.AutoSize = True
        Me.Num_Inter1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Num_Inter1.Location = New System.Drawing.Point(78, 9)
        Me.Num_Inter1.Name = "Num_Inter1"
        Me.Num_Inter1.Size = New System.Drawing.Size(16, 13)
        Me.Num_Inter1.TabIndex = 250
        Me.Num_Inter1.Text = "   "
        '
        'Status_Inter1
        '
        Me.Status_Inter1.AutoSize = True
        Me.Status_Inter1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Status_Inter1.Location = New System.Drawing.Point(132, 9)
        Me.Status_Inter1.Name = "Status_Inter1"
        Me.Status_Inter1.Size = New System.Drawing.Size(16, 13)
        Me.Status_Inter1.TabIndex = 252
        Me.Status_Inter1.Text = "   "
        '
        'Status_Inter2
        '
        Me.Status_Inter2.AutoSize = True
        Me.Status_Inter2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Status_Inter2.Location = New System.Drawing.Point(132, 22)
        Me.Status_Inter2.Name = "Status_Inter2"
        Me.Status_Inter2.Size = New System.Drawing.Size(16, 13)
        Me.Status_Inter2.TabIndex = 253
        Me.Status_Inter2.Text = "   "
        '
        'Tempo_Cnx
        '
        '
        'Sequenceur
        '
        '
        'au_top
        '
        Me.au_top.BackColor = System.Drawing.Color.Silver
        Me.au_top.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.au_top.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.au_top.Location = New System.Drawing.Point(12, 359)
        Me.au_top.Name = "au_top"
        Me.au_top.Size = New System.Drawing.Size(95, 25)
        Me.au_top.TabIndex = 254
        Me.au_top.Text = "Au top"
        Me.au_top.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 255
        Me.Label3.Text = "Interface n°3"
        '
        'Status_Inter3
        '
        Me.Status_Inter3.AutoSize = True
        Me.Status_Inter3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Status_Inter3.Location = New System.Drawing.Point(132, 35)
        Me.Status_Inter3.Name = "Status_Inter3"
        Me.Status_Inter3.Size = New System.Drawing.Size(16, 13)
        Me.Status_Inter3.TabIndex = 256
        Me.Status_Inter3.Text = "   "
        '
        'Num_Inter3
        '
        Me.Num_Inter3.AutoSize = True
        Me.Num_Inter3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Num_Inter3.Location = New System.Drawing.Point(78, 35)
        Me.Num_Inter3.Name = "Num_Inter3"
        Me.Num_Inter3.Size = New System.Drawing.Size(16, 13)
        Me.Num_Inter3.TabIndex = 257
        Me.Num_Inter3.Text = "   "
        '
        'Config
        '
        Me.Config.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Config.Location = New System.Drawing.Point(207, 361)
        Me.Config.Name = "Config"
        Me.Config.Size = New System.Drawing.Size(89, 23)
        Me.Config.TabIndex = 258
        Me.Config.Text = "Config"
        Me.Config.UseVisualStyleBackColor = True
        '
        'Quitter
        '
        Me.Quitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Quitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Quitter.Location = New System.Drawing.Point(441, 359)
        Me.Quitter.Name = "Quitter"
        Me.Quitter.Size = New System.Drawing.Size(75, 23)
        Me.Quitter.TabIndex = 262
        Me.Quitter.Text = "Quitter"
        '
        'Shoot_Valve
        '
        Me.Shoot_Valve.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shoot_Valve.Location = New System.Drawing.Point(11, 153)
        Me.Shoot_Valve.Name = "Shoot_Valve"
        Me.Shoot_Valve.Size = New System.Drawing.Size(96, 28)
        Me.Shoot_Valve.TabIndex = 263
        Me.Shoot_Valve.Text = "Shoot Valve"
        Me.Shoot_Valve.UseVisualStyleBackColor = True
        '
        'Close_Valve
        '
        Me.Close_Valve.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Valve.Location = New System.Drawing.Point(11, 215)
        Me.Close_Valve.Name = "Close_Valve"
        Me.Close_Valve.Size = New System.Drawing.Size(96, 28)
        Me.Close_Valve.TabIndex = 264
        Me.Close_Valve.Text = "Close Valve"
        Me.Close_Valve.UseVisualStyleBackColor = True
        '
        'Prime_Valve
        '
        Me.Prime_Valve.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Prime_Valve.Location = New System.Drawing.Point(11, 249)
        Me.Prime_Valve.Name = "Prime_Valve"
        Me.Prime_Valve.Size = New System.Drawing.Size(96, 28)
        Me.Prime_Valve.TabIndex = 265
        Me.Prime_Valve.Text = "Prime Valve"
        Me.Prime_Valve.UseVisualStyleBackColor = True
        '
        'Feedstock_Valve
        '
        Me.Feedstock_Valve.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Feedstock_Valve.Location = New System.Drawing.Point(11, 300)
        Me.Feedstock_Valve.Name = "Feedstock_Valve"
        Me.Feedstock_Valve.Size = New System.Drawing.Size(96, 28)
        Me.Feedstock_Valve.TabIndex = 266
        Me.Feedstock_Valve.Text = "Feedstock Valve"
        Me.Feedstock_Valve.UseVisualStyleBackColor = True
        '
        'Current_Motor
        '
        Me.Current_Motor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current_Motor.Location = New System.Drawing.Point(107, 103)
        Me.Current_Motor.Name = "Current_Motor"
        Me.Current_Motor.Size = New System.Drawing.Size(41, 26)
        Me.Current_Motor.TabIndex = 268
        Me.Current_Motor.Text = "   "
        Me.Current_Motor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(109, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'DS_Automate
        '
        Me.DS_Automate.DataSetName = "DataSet2"
        Me.DS_Automate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Shoot_Valve_cmd
        '
        Me.Shoot_Valve_cmd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shoot_Valve_cmd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shoot_Valve_cmd.Location = New System.Drawing.Point(113, 153)
        Me.Shoot_Valve_cmd.Name = "Shoot_Valve_cmd"
        Me.Shoot_Valve_cmd.Size = New System.Drawing.Size(16, 28)
        Me.Shoot_Valve_cmd.TabIndex = 269
        '
        'Shoot_Valve_etat
        '
        Me.Shoot_Valve_etat.BackColor = System.Drawing.Color.Chartreuse
        Me.Shoot_Valve_etat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shoot_Valve_etat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Shoot_Valve_etat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shoot_Valve_etat.Location = New System.Drawing.Point(135, 153)
        Me.Shoot_Valve_etat.Name = "Shoot_Valve_etat"
        Me.Shoot_Valve_etat.Size = New System.Drawing.Size(50, 28)
        Me.Shoot_Valve_etat.TabIndex = 270
        '
        'Main_Motor
        '
        Me.Main_Motor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Main_Motor.Location = New System.Drawing.Point(11, 72)
        Me.Main_Motor.Name = "Main_Motor"
        Me.Main_Motor.Size = New System.Drawing.Size(96, 28)
        Me.Main_Motor.TabIndex = 271
        Me.Main_Motor.Text = "Main Motor"
        Me.Main_Motor.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(11, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 26)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "   "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_Motor_etat
        '
        Me.Main_Motor_etat.BackColor = System.Drawing.Color.Chartreuse
        Me.Main_Motor_etat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Main_Motor_etat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Main_Motor_etat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Main_Motor_etat.Location = New System.Drawing.Point(140, 72)
        Me.Main_Motor_etat.Name = "Main_Motor_etat"
        Me.Main_Motor_etat.Size = New System.Drawing.Size(50, 28)
        Me.Main_Motor_etat.TabIndex = 274
        '
        'Main_Motor_cmd
        '
        Me.Main_Motor_cmd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Main_Motor_cmd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Main_Motor_cmd.Location = New System.Drawing.Point(118, 72)
        Me.Main_Motor_cmd.Name = "Main_Motor_cmd"
        Me.Main_Motor_cmd.Size = New System.Drawing.Size(16, 28)
        Me.Main_Motor_cmd.TabIndex = 273
        '
        'Close_Valve_etat
        '
        Me.Close_Valve_etat.BackColor = System.Drawing.Color.Chartreuse
        Me.Close_Valve_etat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Close_Valve_etat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Close_Valve_etat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Valve_etat.Location = New System.Drawing.Point(135, 215)
        Me.Close_Valve_etat.Name = "Close_Valve_etat"
        Me.Close_Valve_etat.Size = New System.Drawing.Size(50, 28)
        Me.Close_Valve_etat.TabIndex = 276
        '
        'Close_Valve_cmd
        '
        Me.Close_Valve_cmd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Close_Valve_cmd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Valve_cmd.Location = New System.Drawing.Point(113, 215)
        Me.Close_Valve_cmd.Name = "Close_Valve_cmd"
        Me.Close_Valve_cmd.Size = New System.Drawing.Size(16, 28)
        Me.Close_Valve_cmd.TabIndex = 275
        '
        'Prime_Valve_etat
        '
        Me.Prime_Valve_etat.BackColor = System.Drawing.Color.Chartreuse
        Me.Prime_Valve_etat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prime_Valve_etat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prime_Valve_etat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Prime_Valve_etat.Location = New System.Drawing.Point(135, 249)
        Me.Prime_Valve_etat.Name = "Prime_Valve_etat"
        Me.Prime_Valve_etat.Size = New System.Drawing.Size(50, 28)
        Me.Prime_Valve_etat.TabIndex = 278
        '
        'Prime_Valve_cmd
        '
        Me.Prime_Valve_cmd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prime_Valve_cmd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Prime_Valve_cmd.Location = New System.Drawing.Point(113, 249)
        Me.Prime_Valve_cmd.Name = "Prime_Valve_cmd"
        Me.Prime_Valve_cmd.Size = New System.Drawing.Size(16, 28)
        Me.Prime_Valve_cmd.TabIndex = 277
        '
        'Feedstock_Valve_etat
        '
        Me.Feedstock_Valve_etat.BackColor = System.Drawing.Color.Chartreuse
        Me.Feedstock_Valve_etat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Feedstock_Valve_etat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Feedstock_Valve_etat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Feedstock_Valve_etat.Location = New System.Drawing.Point(135, 300)
        Me.Feedstock_Valve_etat.Name = "Feedstock_Valve_etat"
        Me.Feedstock_Valve_etat.Size = New System.Drawing.Size(50, 28)
        Me.Feedstock_Valve_etat.TabIndex = 280
        '
        'Feedstock_Valve_cmd
        '
        Me.Feedstock_Valve_cmd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Feedstock_Valve_cmd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Feedstock_Valve_cmd.Location = New System.Drawing.Point(113, 300)
        Me.Feedstock_Valve_cmd.Name = "Feedstock_Valve_cmd"
        Me.Feedstock_Valve_cmd.Size = New System.Drawing.Size(16, 28)
        Me.Feedstock_Valve_cmd.TabIndex = 279
        '
        'Current_Motor_Unit
        '
        Me.Current_Motor_Unit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current_Motor_Unit.Location = New System.Drawing.Point(152, 103)
        Me.Current_Motor_Unit.Name = "Current_Motor_Unit"
        Me.Current_Motor_Unit.Size = New System.Drawing.Size(30, 26)
        Me.Current_Motor_Unit.TabIndex = 281
        Me.Current_Motor_Unit.Text = "   "
        Me.Current_Motor_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'run
        '
        Me.run.Enabled = False
        Me.run.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.run.Location = New System.Drawing.Point(252, 14)
        Me.run.Name = "run"
        Me.run.Size = New System.Drawing.Size(96, 28)
        Me.run.TabIndex = 286
        Me.run.Text = "Run"
        Me.run.UseVisualStyleBackColor = True
        '
        'Cycle1
        '
        '
        'Tempo1
        '
        '
        'Feedstock_Valve_Delay_A
        '
        Me.Feedstock_Valve_Delay_A.AutoSize = True
        Me.Feedstock_Valve_Delay_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feedstock_Valve_Delay_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Feedstock_Valve_Delay_A.Location = New System.Drawing.Point(191, 306)
        Me.Feedstock_Valve_Delay_A.Name = "Feedstock_Valve_Delay_A"
        Me.Feedstock_Valve_Delay_A.Size = New System.Drawing.Size(57, 16)
        Me.Feedstock_Valve_Delay_A.TabIndex = 298
        Me.Feedstock_Valve_Delay_A.Text = "00:00:00"
        Me.Feedstock_Valve_Delay_A.Visible = False
        '
        'Prime_Valve_Delay_A
        '
        Me.Prime_Valve_Delay_A.AutoSize = True
        Me.Prime_Valve_Delay_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prime_Valve_Delay_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Prime_Valve_Delay_A.Location = New System.Drawing.Point(191, 255)
        Me.Prime_Valve_Delay_A.Name = "Prime_Valve_Delay_A"
        Me.Prime_Valve_Delay_A.Size = New System.Drawing.Size(57, 16)
        Me.Prime_Valve_Delay_A.TabIndex = 297
        Me.Prime_Valve_Delay_A.Text = "00:00:00"
        Me.Prime_Valve_Delay_A.Visible = False
        '
        'Close_Valve_Delay_A
        '
        Me.Close_Valve_Delay_A.AutoSize = True
        Me.Close_Valve_Delay_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Close_Valve_Delay_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Valve_Delay_A.Location = New System.Drawing.Point(191, 221)
        Me.Close_Valve_Delay_A.Name = "Close_Valve_Delay_A"
        Me.Close_Valve_Delay_A.Size = New System.Drawing.Size(57, 16)
        Me.Close_Valve_Delay_A.TabIndex = 296
        Me.Close_Valve_Delay_A.Text = "00:00:00"
        Me.Close_Valve_Delay_A.Visible = False
        '
        'Shoot_Valve_Delay_A
        '
        Me.Shoot_Valve_Delay_A.AutoSize = True
        Me.Shoot_Valve_Delay_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shoot_Valve_Delay_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shoot_Valve_Delay_A.Location = New System.Drawing.Point(191, 159)
        Me.Shoot_Valve_Delay_A.Name = "Shoot_Valve_Delay_A"
        Me.Shoot_Valve_Delay_A.Size = New System.Drawing.Size(57, 16)
        Me.Shoot_Valve_Delay_A.TabIndex = 295
        Me.Shoot_Valve_Delay_A.Text = "00:00:00"
        Me.Shoot_Valve_Delay_A.Visible = False
        '
        'Shoot_Valve_Delay
        '
        Me.Shoot_Valve_Delay.CustomFormat = "HH':'mm':'ss"
        Me.Shoot_Valve_Delay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Shoot_Valve_Delay.Location = New System.Drawing.Point(262, 155)
        Me.Shoot_Valve_Delay.Name = "Shoot_Valve_Delay"
        Me.Shoot_Valve_Delay.ShowCheckBox = True
        Me.Shoot_Valve_Delay.ShowUpDown = True
        Me.Shoot_Valve_Delay.Size = New System.Drawing.Size(104, 20)
        Me.Shoot_Valve_Delay.TabIndex = 305
        Me.Shoot_Valve_Delay.Value = New Date(2012, 7, 30, 0, 0, 0, 0)
        '
        'Close_Valve_Delay
        '
        Me.Close_Valve_Delay.CustomFormat = "HH':'mm':'ss"
        Me.Close_Valve_Delay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Close_Valve_Delay.Location = New System.Drawing.Point(262, 217)
        Me.Close_Valve_Delay.Name = "Close_Valve_Delay"
        Me.Close_Valve_Delay.ShowCheckBox = True
        Me.Close_Valve_Delay.ShowUpDown = True
        Me.Close_Valve_Delay.Size = New System.Drawing.Size(104, 20)
        Me.Close_Valve_Delay.TabIndex = 309
        Me.Close_Valve_Delay.Value = New Date(2012, 7, 30, 0, 0, 0, 0)
        '
        'Prime_Valve_Delay
        '
        Me.Prime_Valve_Delay.CustomFormat = "HH':'mm':'ss"
        Me.Prime_Valve_Delay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Prime_Valve_Delay.Location = New System.Drawing.Point(262, 251)
        Me.Prime_Valve_Delay.Name = "Prime_Valve_Delay"
        Me.Prime_Valve_Delay.ShowCheckBox = True
        Me.Prime_Valve_Delay.ShowUpDown = True
        Me.Prime_Valve_Delay.Size = New System.Drawing.Size(104, 20)
        Me.Prime_Valve_Delay.TabIndex = 310
        Me.Prime_Valve_Delay.Value = New Date(2012, 7, 30, 0, 0, 0, 0)
        '
        'Feedstock_Valve_Delay
        '
        Me.Feedstock_Valve_Delay.CustomFormat = "HH':'mm':'ss"
        Me.Feedstock_Valve_Delay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Feedstock_Valve_Delay.Location = New System.Drawing.Point(262, 302)
        Me.Feedstock_Valve_Delay.Name = "Feedstock_Valve_Delay"
        Me.Feedstock_Valve_Delay.ShowCheckBox = True
        Me.Feedstock_Valve_Delay.ShowUpDown = True
        Me.Feedstock_Valve_Delay.Size = New System.Drawing.Size(104, 20)
        Me.Feedstock_Valve_Delay.TabIndex = 311
        Me.Feedstock_Valve_Delay.Value = New Date(2012, 7, 30, 0, 0, 0, 0)
        '
        'Delay1
        '
        Me.Delay1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Delay1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Delay1.Location = New System.Drawing.Point(11, 186)
        Me.Delay1.Name = "Delay1"
        Me.Delay1.Size = New System.Drawing.Size(95, 25)
        Me.Delay1.TabIndex = 312
        Me.Delay1.Text = "Delay 1"
        Me.Delay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Delay1_Delay
        '
        Me.Delay1_Delay.CustomFormat = "HH':'mm':'ss"
        Me.Delay1_Delay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Delay1_Delay.Location = New System.Drawing.Point(262, 186)
        Me.Delay1_Delay.Name = "Delay1_Delay"
        Me.Delay1_Delay.ShowCheckBox = True
        Me.Delay1_Delay.ShowUpDown = True
        Me.Delay1_Delay.Size = New System.Drawing.Size(104, 20)
        Me.Delay1_Delay.TabIndex = 314
        Me.Delay1_Delay.Value = New Date(2012, 7, 30, 0, 0, 0, 0)
        '
        'Delay1_Delay_A
        '
        Me.Delay1_Delay_A.AutoSize = True
        Me.Delay1_Delay_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay1_Delay_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Delay1_Delay_A.Location = New System.Drawing.Point(191, 190)
        Me.Delay1_Delay_A.Name = "Delay1_Delay_A"
        Me.Delay1_Delay_A.Size = New System.Drawing.Size(57, 16)
        Me.Delay1_Delay_A.TabIndex = 313
        Me.Delay1_Delay_A.Text = "00:00:00"
        Me.Delay1_Delay_A.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(390, 254)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 315
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(390, 280)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 316
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(390, 306)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 317
        Me.TextBox3.Visible = False
        '
        'Main_Motor_Current_Threshold
        '
        Me.Main_Motor_Current_Threshold.DecimalPlaces = 1
        Me.Main_Motor_Current_Threshold.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Main_Motor_Current_Threshold.Location = New System.Drawing.Point(263, 108)
        Me.Main_Motor_Current_Threshold.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.Main_Motor_Current_Threshold.Name = "Main_Motor_Current_Threshold"
        Me.Main_Motor_Current_Threshold.Size = New System.Drawing.Size(55, 20)
        Me.Main_Motor_Current_Threshold.TabIndex = 318
        Me.Main_Motor_Current_Threshold.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        '
        'Cycle0
        '
        '
        'versionbeta
        '
        '
        'Threshold
        '
        Me.Threshold.AutoSize = True
        Me.Threshold.Location = New System.Drawing.Point(197, 110)
        Me.Threshold.Name = "Threshold"
        Me.Threshold.Size = New System.Drawing.Size(60, 13)
        Me.Threshold.TabIndex = 319
        Me.Threshold.Text = "Seuil de alarm"
        '
        'stop1
        '
        Me.stop1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.stop1.Location = New System.Drawing.Point(365, 14)
        Me.stop1.Name = "stop1"
        Me.stop1.Size = New System.Drawing.Size(96, 28)
        Me.stop1.TabIndex = 320
        Me.stop1.Text = "STOP1"
        Me.stop1.UseVisualStyleBackColor = True
        Me.stop1.Visible = False
        '
        'Emergency_Stop
        '
        Me.Emergency_Stop.Enabled = False
        Me.Emergency_Stop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Emergency_Stop.Location = New System.Drawing.Point(252, 48)
        Me.Emergency_Stop.Name = "Emergency_Stop"
        Me.Emergency_Stop.Size = New System.Drawing.Size(96, 28)
        Me.Emergency_Stop.TabIndex = 321
        Me.Emergency_Stop.Text = "Emergency_Stop"
        Me.Emergency_Stop.UseVisualStyleBackColor = True
        Me.Emergency_Stop.Visible = False
        '
        'Shut_Down
        '
        Me.Shut_Down.Enabled = False
        Me.Shut_Down.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shut_Down.Location = New System.Drawing.Point(365, 48)
        Me.Shut_Down.Name = "Shut_Down"
        Me.Shut_Down.Size = New System.Drawing.Size(96, 28)
        Me.Shut_Down.TabIndex = 322
        Me.Shut_Down.Text = "Shut_Down"
        Me.Shut_Down.UseVisualStyleBackColor = True
        Me.Shut_Down.Visible = False
        '
        'Automate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 391)
        Me.Controls.Add(Me.Shut_Down)
        Me.Controls.Add(Me.Emergency_Stop)
        Me.Controls.Add(Me.stop1)
        Me.Controls.Add(Me.Threshold)
        Me.Controls.Add(Me.Main_Motor_Current_Threshold)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Delay1_Delay)
        Me.Controls.Add(Me.Delay1_Delay_A)
        Me.Controls.Add(Me.Delay1)
        Me.Controls.Add(Me.Feedstock_Valve_Delay)
        Me.Controls.Add(Me.Prime_Valve_Delay)
        Me.Controls.Add(Me.Close_Valve_Delay)
        Me.Controls.Add(Me.Shoot_Valve_Delay)
        Me.Controls.Add(Me.Feedstock_Valve_Delay_A)
        Me.Controls.Add(Me.Prime_Valve_Delay_A)
        Me.Controls.Add(Me.Close_Valve_Delay_A)
        Me.Controls.Add(Me.Shoot_Valve_Delay_A)
        Me.Controls.Add(Me.run)
        Me.Controls.Add(Me.Current_Motor_Unit)
        Me.Controls.Add(Me.Feedstock_Valve_etat)
        Me.Controls.Add(Me.Feedstock_Valve_cmd)
        Me.Controls.Add(Me.Prime_Valve_etat)
        Me.Controls.Add(Me.Prime_Valve_cmd)
        Me.Controls.Add(Me.Close_Valve_etat)
        Me.Controls.Add(Me.Close_Valve_cmd)
        Me.Controls.Add(Me.Main_Motor_etat)
        Me.Controls.Add(Me.Main_Motor_cmd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Main_Motor)
        Me.Controls.Add(Me.Shoot_Valve_etat)
        Me.Controls.Add(Me.Shoot_Valve_cmd)
        Me.Controls.Add(Me.Current_Motor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Feedstock_Valve)
        Me.Controls.Add(Me.Prime_Valve)
        Me.Controls.Add(Me.Close_Valve)
        Me.Controls.Add(Me.Shoot_Valve)
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.Config)
        Me.Controls.Add(Me.Num_Inter3)
        Me.Controls.Add(Me.Status_Inter3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.au_top)
        Me.Controls.Add(Me.Status_Inter2)
        Me.Controls.Add(Me.Status_Inter1)
        Me.Controls.Add(Me.Num_Inter2)
        Me.Controls.Add(Me.Num_Inter1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Automate"
        Me.Text = "Automate"
        CType(Me.DS_Automate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Main_Motor_Current_Threshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Num_Inter2 As System.Windows.Forms.Label
    Friend WithEvents Num_Inter1 As System.Windows.Forms.Label
    Friend WithEvents Status_Inter1 As System.Windows.Forms.Label
    Friend WithEvents Status_Inter2 As System.Windows.Forms.Label
    Friend WithEvents Tempo_Cnx As System.Windows.Forms.Timer
    Friend WithEvents Sequenceur As System.Windows.Forms.Timer
    Friend WithEvents au_top As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Status_Inter3 As System.Windows.Forms.Label
    Friend WithEvents Num_Inter3 As System.Windows.Forms.Label
    Friend WithEvents Config As System.Windows.Forms.Button
    Friend WithEvents Quitter As System.Windows.Forms.Button
    Friend WithEvents DS_Automate As Acquisition.DataSet2
    Friend WithEvents Shoot_Valve As System.Windows.Forms.Button
    Friend WithEvents Close_Valve As System.Windows.Forms.Button
    Friend WithEvents Prime_Valve As System.Windows.Forms.Button
    Friend WithEvents Feedstock_Valve As System.Windows.Forms.Button
    Friend WithEvents Current_Motor As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Shoot_Valve_cmd As System.Windows.Forms.Label
    Friend WithEvents Shoot_Valve_etat As System.Windows.Forms.Label
    Friend WithEvents Main_Motor As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Main_Motor_etat As System.Windows.Forms.Label
    Friend WithEvents Main_Motor_cmd As System.Windows.Forms.Label
    Friend WithEvents Close_Valve_etat As System.Windows.Forms.Label
    Friend WithEvents Close_Valve_cmd As System.Windows.Forms.Label
    Friend WithEvents Prime_Valve_etat As System.Windows.Forms.Label
    Friend WithEvents Prime_Valve_cmd As System.Windows.Forms.Label
    Friend WithEvents Feedstock_Valve_etat As System.Windows.Forms.Label
    Friend WithEvents Feedstock_Valve_cmd As System.Windows.Forms.Label
    Friend WithEvents Current_Motor_Unit As System.Windows.Forms.Label
    Friend WithEvents run As System.Windows.Forms.Button
    Friend WithEvents Cycle1 As System.Windows.Forms.Timer
    Friend WithEvents Tempo1 As System.Windows.Forms.Timer
    Friend WithEvents Feedstock_Valve_Delay_A As System.Windows.Forms.Label
    Friend WithEvents Prime_Valve_Delay_A As System.Windows.Forms.Label
    Friend WithEvents Close_Valve_Delay_A As System.Windows.Forms.Label
    Friend WithEvents Shoot_Valve_Delay_A As System.Windows.Forms.Label
    Friend WithEvents Shoot_Valve_Delay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Close_Valve_Delay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Prime_Valve_Delay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Feedstock_Valve_Delay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Delay1 As System.Windows.Forms.Label
    Friend WithEvents Delay1_Delay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Delay1_Delay_A As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Main_Motor_Current_Threshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Cycle0 As System.Windows.Forms.Timer
    Friend WithEvents versionbeta As System.Windows.Forms.Timer
    Friend WithEvents Threshold As System.Windows.Forms.Label
    Friend WithEvents stop1 As System.Windows.Forms.Button
    Friend WithEvents Emergency_Stop As System.Windows.Forms.Button
    Friend WithEvents Shut_Down As System.Windows.Forms.Button
End Class
