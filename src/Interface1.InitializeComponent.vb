Partial Class Interface1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right-hand cell of each analog row: UAn sits at x=232 on row n, whose top is 118 + 28·n
    ''' (UA3: 118 + 84 = 202), and starts with no text.
    ''' </summary>
    Friend WithEvents UA6 As System.Windows.Forms.Label
    Friend WithEvents UA5 As System.Windows.Forms.Label
    Friend WithEvents UA4 As System.Windows.Forms.Label
    Friend WithEvents UA3 As System.Windows.Forms.Label
    Friend WithEvents UA2 As System.Windows.Forms.Label
    Friend WithEvents UA1 As System.Windows.Forms.Label
    Friend WithEvents UA0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabled when the form is built, so the user cannot tick it and only code changes Checked.
    ''' </summary>
    Friend WithEvents interface1_connectee As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Bordered, right-aligned boxes at x=125 in the analog rows, each starting at "0".
    ''' </summary>
    Friend WithEvents Champ_EA0 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA1 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA2 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA3 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA4 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA5 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA6 As System.Windows.Forms.Label
    Friend WithEvents Champ_EA7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Bordered, centred boxes at x=390 in the logic-input rows; unlike the analog boxes they start
    ''' with no text.
    ''' </summary>
    Friend WithEvents Champ_EL0 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL1 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL2 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL3 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL4 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL5 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL6 As System.Windows.Forms.Label
    Friend WithEvents Champ_EL7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Plain labels at x=463 starting at "0", placed between the green ELn square and the CAL_LOGn
    ''' label of the same row.
    ''' </summary>
    Friend WithEvents Champ_fixe0 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe1 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe2 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe3 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe4 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe5 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe6 As System.Windows.Forms.Label
    Friend WithEvents Champ_fixe7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Widest cells of the logic-input rows (122 px from x=503), ending where the output column
    ''' starts at x=625; they start empty.
    ''' </summary>
    Friend WithEvents CAL_LOG0 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG1 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG2 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG3 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG4 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG5 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG6 As System.Windows.Forms.Label
    Friend WithEvents CAL_LOG7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Captioned On/Off and disabled at startup, like the numbered SLn buttons beside them, so they
    ''' do nothing until code enables them.
    ''' </summary>
    Friend WithEvents Bouton_SL0 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL1 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL2 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL3 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL4 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL5 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL6 As System.Windows.Forms.Button
    Friend WithEvents Bouton_SL7 As System.Windows.Forms.Button
    ''' <summary>
    ''' Start green with the text ON at x=795, between the On/Off button and the numbered SLn button
    ''' of the same row.
    ''' </summary>
    Friend WithEvents Action_SL0 As System.Windows.Forms.Label
    Friend WithEvents Action_SL1 As System.Windows.Forms.Label
    Friend WithEvents Action_SL2 As System.Windows.Forms.Label
    Friend WithEvents Action_SL3 As System.Windows.Forms.Label
    Friend WithEvents Action_SL4 As System.Windows.Forms.Label
    Friend WithEvents Action_SL5 As System.Windows.Forms.Label
    Friend WithEvents Action_SL6 As System.Windows.Forms.Label
    Friend WithEvents Action_SL7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts with the caption "Carte absente"; WithEvents lets a Handles clause react to its
    ''' Click.
    ''' </summary>
    Friend WithEvents btn_Clients As System.Windows.Forms.Button
    ''' <summary>
    ''' Created in InitializeComponent but given no table, filter or sort there, and not placed on
    ''' the form.
    ''' </summary>
    Friend WithEvents DV_Configuration As System.Data.DataView
    Friend WithEvents dataview10 As System.Data.DataView
    Friend WithEvents dataview11 As System.Data.DataView

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoirLeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DémarrerLenregistementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CréerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModiferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtStatut = New System.Windows.Forms.Label()
        Me.Aff_Num_serie = New System.Windows.Forms.Label()
        Me.nom = New System.Windows.Forms.Label()
        Me.statutserveur = New System.Windows.Forms.Label()
        Me.interface1_connectee = New System.Windows.Forms.CheckBox()
        Me.btn_Clients = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Config_Carte = New System.Windows.Forms.ComboBox()
        Me.Config_bouton = New System.Windows.Forms.Button()
        Me.New_Configuration = New System.Windows.Forms.Button()
        Me.Attcnx = New System.Windows.Forms.Label()
        Me.PuissanceCalc = New System.Windows.Forms.Label()
        Me.L_EA = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EA0_txt = New System.Windows.Forms.Label()
        Me.Champ_EA0 = New System.Windows.Forms.Label()
        Me.EA0 = New System.Windows.Forms.Label()
        Me.UA0 = New System.Windows.Forms.Label()
        Me.EA1_txt = New System.Windows.Forms.Label()
        Me.Champ_EA1 = New System.Windows.Forms.Label()
        Me.EA1 = New System.Windows.Forms.Label()
        Me.UA1 = New System.Windows.Forms.Label()
        Me.EA2_txt = New System.Windows.Forms.Label()
        Me.Champ_EA2 = New System.Windows.Forms.Label()
        Me.EA2 = New System.Windows.Forms.Label()
        Me.UA2 = New System.Windows.Forms.Label()
        Me.EA3_txt = New System.Windows.Forms.Label()
        Me.Champ_EA3 = New System.Windows.Forms.Label()
        Me.EA3 = New System.Windows.Forms.Label()
        Me.UA3 = New System.Windows.Forms.Label()
        Me.EA4_txt = New System.Windows.Forms.Label()
        Me.Champ_EA4 = New System.Windows.Forms.Label()
        Me.EA4 = New System.Windows.Forms.Label()
        Me.UA4 = New System.Windows.Forms.Label()
        Me.EA5_txt = New System.Windows.Forms.Label()
        Me.Champ_EA5 = New System.Windows.Forms.Label()
        Me.EA5 = New System.Windows.Forms.Label()
        Me.UA5 = New System.Windows.Forms.Label()
        Me.EA6_txt = New System.Windows.Forms.Label()
        Me.Champ_EA6 = New System.Windows.Forms.Label()
        Me.EA6 = New System.Windows.Forms.Label()
        Me.UA6 = New System.Windows.Forms.Label()
        Me.EA7_txt = New System.Windows.Forms.Label()
        Me.Champ_EA7 = New System.Windows.Forms.Label()
        Me.EA7 = New System.Windows.Forms.Label()
        Me.UA7 = New System.Windows.Forms.Label()
        Me.EL0_txt = New System.Windows.Forms.Label()
        Me.Champ_EL0 = New System.Windows.Forms.Label()
        Me.EL0 = New System.Windows.Forms.Label()
        Me.Champ_fixe0 = New System.Windows.Forms.Label()
        Me.CAL_LOG0 = New System.Windows.Forms.Label()
        Me.EL1_txt = New System.Windows.Forms.Label()
        Me.Champ_EL1 = New System.Windows.Forms.Label()
        Me.EL1 = New System.Windows.Forms.Label()
        Me.Champ_fixe1 = New System.Windows.Forms.Label()
        Me.CAL_LOG1 = New System.Windows.Forms.Label()
        Me.EL2_txt = New System.Windows.Forms.Label()
        Me.Champ_EL2 = New System.Windows.Forms.Label()
        Me.EL2 = New System.Windows.Forms.Label()
        Me.Champ_fixe2 = New System.Windows.Forms.Label()
        Me.CAL_LOG2 = New System.Windows.Forms.Label()
        Me.EL3_txt = New System.Windows.Forms.Label()
        Me.Champ_EL3 = New System.Windows.Forms.Label()
        Me.EL3 = New System.Windows.Forms.Label()
        Me.Champ_fixe3 = New System.Windows.Forms.Label()
        Me.CAL_LOG3 = New System.Windows.Forms.Label()
        Me.EL4_txt = New System.Windows.Forms.Label()
        Me.Champ_EL4 = New System.Windows.Forms.Label()
        Me.EL4 = New System.Windows.Forms.Label()
        Me.Champ_fixe4 = New System.Windows.Forms.Label()
        Me.CAL_LOG4 = New System.Windows.Forms.Label()
        Me.EL5_txt = New System.Windows.Forms.Label()
        Me.Champ_EL5 = New System.Windows.Forms.Label()
        Me.EL5 = New System.Windows.Forms.Label()
        Me.Champ_fixe5 = New System.Windows.Forms.Label()
        Me.CAL_LOG5 = New System.Windows.Forms.Label()
        Me.EL6_txt = New System.Windows.Forms.Label()
        Me.Champ_EL6 = New System.Windows.Forms.Label()
        Me.EL6 = New System.Windows.Forms.Label()
        Me.Champ_fixe6 = New System.Windows.Forms.Label()
        Me.CAL_LOG6 = New System.Windows.Forms.Label()
        Me.EL7_txt = New System.Windows.Forms.Label()
        Me.Champ_EL7 = New System.Windows.Forms.Label()
        Me.EL7 = New System.Windows.Forms.Label()
        Me.Champ_fixe7 = New System.Windows.Forms.Label()
        Me.CAL_LOG7 = New System.Windows.Forms.Label()
        Me.SL0_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL0 = New System.Windows.Forms.Button()
        Me.Action_SL0 = New System.Windows.Forms.Label()
        Me.SL0 = New System.Windows.Forms.Button()
        Me.SL1_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL1 = New System.Windows.Forms.Button()
        Me.Action_SL1 = New System.Windows.Forms.Label()
        Me.SL1 = New System.Windows.Forms.Button()
        Me.SL2_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL2 = New System.Windows.Forms.Button()
        Me.Action_SL2 = New System.Windows.Forms.Label()
        Me.SL2 = New System.Windows.Forms.Button()
        Me.SL3_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL3 = New System.Windows.Forms.Button()
        Me.Action_SL3 = New System.Windows.Forms.Label()
        Me.SL3 = New System.Windows.Forms.Button()
        Me.SL4_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL4 = New System.Windows.Forms.Button()
        Me.Action_SL4 = New System.Windows.Forms.Label()
        Me.SL4 = New System.Windows.Forms.Button()
        Me.SL5_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL5 = New System.Windows.Forms.Button()
        Me.Action_SL5 = New System.Windows.Forms.Label()
        Me.SL5 = New System.Windows.Forms.Button()
        Me.SL6_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL6 = New System.Windows.Forms.Button()
        Me.Action_SL6 = New System.Windows.Forms.Label()
        Me.SL6 = New System.Windows.Forms.Button()
        Me.SL7_txt = New System.Windows.Forms.Label()
        Me.Bouton_SL7 = New System.Windows.Forms.Button()
        Me.Action_SL7 = New System.Windows.Forms.Label()
        Me.SL7 = New System.Windows.Forms.Button()
        Me.Quitter = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DV_Configuration = New System.Data.DataView()
        Me.dataview10 = New System.Data.DataView()
        Me.dataview11 = New System.Data.DataView()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogToolStripMenuItem, Me.ConfigToolStripMenuItem, Me.F_ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(880, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'LogToolStripMenuItem
        '
        Me.LogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoirLeLogToolStripMenuItem, Me.DémarrerLenregistementToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.LogToolStripMenuItem.Text = "Log"
        Me.LogToolStripMenuItem.Name = "LogToolStripMenuItem"
        '
        'VoirLeLogToolStripMenuItem
        '
        Me.VoirLeLogToolStripMenuItem.Text = "Voir le log"
        Me.VoirLeLogToolStripMenuItem.Name = "VoirLeLogToolStripMenuItem"
        '
        'DémarrerLenregistementToolStripMenuItem
        '
        Me.DémarrerLenregistementToolStripMenuItem.Text = "Démarrer l'enregistrement"
        Me.DémarrerLenregistementToolStripMenuItem.Name = "DémarrerLenregistementToolStripMenuItem"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Text = "Ouvrir le dossier des logs"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CréerToolStripMenuItem, Me.ModiferToolStripMenuItem, Me.ChargerToolStripMenuItem, Me.SupprimerToolStripMenuItem})
        Me.ConfigToolStripMenuItem.Text = "Configuration"
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        '
        'CréerToolStripMenuItem
        '
        Me.CréerToolStripMenuItem.Text = "Créer..."
        Me.CréerToolStripMenuItem.Name = "CréerToolStripMenuItem"
        '
        'ModiferToolStripMenuItem
        '
        Me.ModiferToolStripMenuItem.Text = "Modifier..."
        Me.ModiferToolStripMenuItem.Name = "ModiferToolStripMenuItem"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.Text = "Utiliser"
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        '
        'F_ToolStripMenuItem
        '
        Me.F_ToolStripMenuItem.Text = "Fenêtres"
        Me.F_ToolStripMenuItem.Name = "F_ToolStripMenuItem"
        '
        'TxtStatut
        '
        Me.TxtStatut.Location = New System.Drawing.Point(10, 32)
        Me.TxtStatut.Size = New System.Drawing.Size(150, 20)
        Me.TxtStatut.BackColor = System.Drawing.Color.Red
        Me.TxtStatut.ForeColor = System.Drawing.Color.White
        Me.TxtStatut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TxtStatut.Text = "Interface non connectée"
        Me.TxtStatut.TabIndex = 1
        Me.TxtStatut.Name = "TxtStatut"
        '
        'Aff_Num_serie
        '
        Me.Aff_Num_serie.Location = New System.Drawing.Point(170, 32)
        Me.Aff_Num_serie.Size = New System.Drawing.Size(90, 20)
        Me.Aff_Num_serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aff_Num_serie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Aff_Num_serie.Text = "inconnu"
        Me.Aff_Num_serie.TabIndex = 2
        Me.Aff_Num_serie.Name = "Aff_Num_serie"
        '
        'nom
        '
        Me.nom.Location = New System.Drawing.Point(270, 32)
        Me.nom.Size = New System.Drawing.Size(200, 20)
        Me.nom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nom.TabIndex = 3
        Me.nom.Name = "nom"
        '
        'statutserveur
        '
        Me.statutserveur.Location = New System.Drawing.Point(480, 32)
        Me.statutserveur.Size = New System.Drawing.Size(60, 20)
        Me.statutserveur.BackColor = System.Drawing.Color.Silver
        Me.statutserveur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.statutserveur.Text = "Réseau"
        Me.statutserveur.TabIndex = 4
        Me.statutserveur.Name = "statutserveur"
        '
        'interface1_connectee
        '
        Me.interface1_connectee.Location = New System.Drawing.Point(550, 33)
        Me.interface1_connectee.Size = New System.Drawing.Size(90, 20)
        Me.interface1_connectee.Enabled = False
        Me.interface1_connectee.Text = "Connectée"
        Me.interface1_connectee.TabIndex = 5
        Me.interface1_connectee.Name = "interface1_connectee"
        '
        'btn_Clients
        '
        Me.btn_Clients.Location = New System.Drawing.Point(650, 30)
        Me.btn_Clients.Size = New System.Drawing.Size(110, 24)
        Me.btn_Clients.Text = "Carte absente"
        Me.btn_Clients.UseVisualStyleBackColor = True
        Me.btn_Clients.TabIndex = 6
        Me.btn_Clients.Name = "btn_Clients"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 64)
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.Text = "Configuration :"
        Me.Label2.TabIndex = 7
        Me.Label2.Name = "Label2"
        '
        'Config_Carte
        '
        Me.Config_Carte.Location = New System.Drawing.Point(100, 61)
        Me.Config_Carte.Size = New System.Drawing.Size(150, 21)
        Me.Config_Carte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Config_Carte.FormattingEnabled = True
        Me.Config_Carte.TabIndex = 8
        Me.Config_Carte.Name = "Config_Carte"
        '
        'Config_bouton
        '
        Me.Config_bouton.Location = New System.Drawing.Point(260, 60)
        Me.Config_bouton.Size = New System.Drawing.Size(90, 24)
        Me.Config_bouton.Text = "Modifier..."
        Me.Config_bouton.UseVisualStyleBackColor = True
        Me.Config_bouton.TabIndex = 9
        Me.Config_bouton.Name = "Config_bouton"
        '
        'New_Configuration
        '
        Me.New_Configuration.Location = New System.Drawing.Point(355, 60)
        Me.New_Configuration.Size = New System.Drawing.Size(90, 24)
        Me.New_Configuration.Text = "Nouvelle..."
        Me.New_Configuration.UseVisualStyleBackColor = True
        Me.New_Configuration.TabIndex = 10
        Me.New_Configuration.Name = "New_Configuration"
        '
        'Attcnx
        '
        Me.Attcnx.Location = New System.Drawing.Point(460, 64)
        Me.Attcnx.Size = New System.Drawing.Size(120, 20)
        Me.Attcnx.Text = ""
        Me.Attcnx.TabIndex = 11
        Me.Attcnx.Name = "Attcnx"
        '
        'PuissanceCalc
        '
        Me.PuissanceCalc.Location = New System.Drawing.Point(590, 64)
        Me.PuissanceCalc.Size = New System.Drawing.Size(80, 20)
        Me.PuissanceCalc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PuissanceCalc.TabIndex = 12
        Me.PuissanceCalc.Name = "PuissanceCalc"
        '
        'L_EA
        '
        Me.L_EA.Location = New System.Drawing.Point(10, 95)
        Me.L_EA.Size = New System.Drawing.Size(260, 18)
        Me.L_EA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.L_EA.Text = "Entrées analogiques"
        Me.L_EA.TabIndex = 13
        Me.L_EA.Name = "L_EA"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(285, 95)
        Me.Label7.Size = New System.Drawing.Size(330, 18)
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Text = "Entrées logiques"
        Me.Label7.TabIndex = 14
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(625, 95)
        Me.Label8.Size = New System.Drawing.Size(240, 18)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Text = "Sorties logiques"
        Me.Label8.TabIndex = 15
        Me.Label8.Name = "Label8"
        '
        'EA0_txt
        '
        Me.EA0_txt.Location = New System.Drawing.Point(10, 118)
        Me.EA0_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA0_txt.Text = "EA0"
        Me.EA0_txt.TabIndex = 16
        Me.EA0_txt.Name = "EA0_txt"
        '
        'Champ_EA0
        '
        Me.Champ_EA0.Location = New System.Drawing.Point(125, 118)
        Me.Champ_EA0.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA0.Text = "0"
        Me.Champ_EA0.TabIndex = 17
        Me.Champ_EA0.Name = "Champ_EA0"
        '
        'EA0
        '
        Me.EA0.Location = New System.Drawing.Point(175, 118)
        Me.EA0.Size = New System.Drawing.Size(55, 20)
        Me.EA0.BackColor = System.Drawing.Color.White
        Me.EA0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA0.Text = "0.00"
        Me.EA0.TabIndex = 18
        Me.EA0.Name = "EA0"
        '
        'UA0
        '
        Me.UA0.Location = New System.Drawing.Point(232, 118)
        Me.UA0.Size = New System.Drawing.Size(40, 20)
        Me.UA0.TabIndex = 19
        Me.UA0.Name = "UA0"
        '
        'EA1_txt
        '
        Me.EA1_txt.Location = New System.Drawing.Point(10, 146)
        Me.EA1_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA1_txt.Text = "EA1"
        Me.EA1_txt.TabIndex = 20
        Me.EA1_txt.Name = "EA1_txt"
        '
        'Champ_EA1
        '
        Me.Champ_EA1.Location = New System.Drawing.Point(125, 146)
        Me.Champ_EA1.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA1.Text = "0"
        Me.Champ_EA1.TabIndex = 21
        Me.Champ_EA1.Name = "Champ_EA1"
        '
        'EA1
        '
        Me.EA1.Location = New System.Drawing.Point(175, 146)
        Me.EA1.Size = New System.Drawing.Size(55, 20)
        Me.EA1.BackColor = System.Drawing.Color.White
        Me.EA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA1.Text = "0.00"
        Me.EA1.TabIndex = 22
        Me.EA1.Name = "EA1"
        '
        'UA1
        '
        Me.UA1.Location = New System.Drawing.Point(232, 146)
        Me.UA1.Size = New System.Drawing.Size(40, 20)
        Me.UA1.TabIndex = 23
        Me.UA1.Name = "UA1"
        '
        'EA2_txt
        '
        Me.EA2_txt.Location = New System.Drawing.Point(10, 174)
        Me.EA2_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA2_txt.Text = "EA2"
        Me.EA2_txt.TabIndex = 24
        Me.EA2_txt.Name = "EA2_txt"
        '
        'Champ_EA2
        '
        Me.Champ_EA2.Location = New System.Drawing.Point(125, 174)
        Me.Champ_EA2.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA2.Text = "0"
        Me.Champ_EA2.TabIndex = 25
        Me.Champ_EA2.Name = "Champ_EA2"
        '
        'EA2
        '
        Me.EA2.Location = New System.Drawing.Point(175, 174)
        Me.EA2.Size = New System.Drawing.Size(55, 20)
        Me.EA2.BackColor = System.Drawing.Color.White
        Me.EA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA2.Text = "0.00"
        Me.EA2.TabIndex = 26
        Me.EA2.Name = "EA2"
        '
        'UA2
        '
        Me.UA2.Location = New System.Drawing.Point(232, 174)
        Me.UA2.Size = New System.Drawing.Size(40, 20)
        Me.UA2.TabIndex = 27
        Me.UA2.Name = "UA2"
        '
        'EA3_txt
        '
        Me.EA3_txt.Location = New System.Drawing.Point(10, 202)
        Me.EA3_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA3_txt.Text = "EA3"
        Me.EA3_txt.TabIndex = 28
        Me.EA3_txt.Name = "EA3_txt"
        '
        'Champ_EA3
        '
        Me.Champ_EA3.Location = New System.Drawing.Point(125, 202)
        Me.Champ_EA3.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA3.Text = "0"
        Me.Champ_EA3.TabIndex = 29
        Me.Champ_EA3.Name = "Champ_EA3"
        '
        'EA3
        '
        Me.EA3.Location = New System.Drawing.Point(175, 202)
        Me.EA3.Size = New System.Drawing.Size(55, 20)
        Me.EA3.BackColor = System.Drawing.Color.White
        Me.EA3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA3.Text = "0.00"
        Me.EA3.TabIndex = 30
        Me.EA3.Name = "EA3"
        '
        'UA3
        '
        Me.UA3.Location = New System.Drawing.Point(232, 202)
        Me.UA3.Size = New System.Drawing.Size(40, 20)
        Me.UA3.TabIndex = 31
        Me.UA3.Name = "UA3"
        '
        'EA4_txt
        '
        Me.EA4_txt.Location = New System.Drawing.Point(10, 230)
        Me.EA4_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA4_txt.Text = "EA4"
        Me.EA4_txt.TabIndex = 32
        Me.EA4_txt.Name = "EA4_txt"
        '
        'Champ_EA4
        '
        Me.Champ_EA4.Location = New System.Drawing.Point(125, 230)
        Me.Champ_EA4.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA4.Text = "0"
        Me.Champ_EA4.TabIndex = 33
        Me.Champ_EA4.Name = "Champ_EA4"
        '
        'EA4
        '
        Me.EA4.Location = New System.Drawing.Point(175, 230)
        Me.EA4.Size = New System.Drawing.Size(55, 20)
        Me.EA4.BackColor = System.Drawing.Color.White
        Me.EA4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA4.Text = "0.00"
        Me.EA4.TabIndex = 34
        Me.EA4.Name = "EA4"
        '
        'UA4
        '
        Me.UA4.Location = New System.Drawing.Point(232, 230)
        Me.UA4.Size = New System.Drawing.Size(40, 20)
        Me.UA4.TabIndex = 35
        Me.UA4.Name = "UA4"
        '
        'EA5_txt
        '
        Me.EA5_txt.Location = New System.Drawing.Point(10, 258)
        Me.EA5_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA5_txt.Text = "EA5"
        Me.EA5_txt.TabIndex = 36
        Me.EA5_txt.Name = "EA5_txt"
        '
        'Champ_EA5
        '
        Me.Champ_EA5.Location = New System.Drawing.Point(125, 258)
        Me.Champ_EA5.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA5.Text = "0"
        Me.Champ_EA5.TabIndex = 37
        Me.Champ_EA5.Name = "Champ_EA5"
        '
        'EA5
        '
        Me.EA5.Location = New System.Drawing.Point(175, 258)
        Me.EA5.Size = New System.Drawing.Size(55, 20)
        Me.EA5.BackColor = System.Drawing.Color.White
        Me.EA5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA5.Text = "0.00"
        Me.EA5.TabIndex = 38
        Me.EA5.Name = "EA5"
        '
        'UA5
        '
        Me.UA5.Location = New System.Drawing.Point(232, 258)
        Me.UA5.Size = New System.Drawing.Size(40, 20)
        Me.UA5.TabIndex = 39
        Me.UA5.Name = "UA5"
        '
        'EA6_txt
        '
        Me.EA6_txt.Location = New System.Drawing.Point(10, 286)
        Me.EA6_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA6_txt.Text = "EA6"
        Me.EA6_txt.TabIndex = 40
        Me.EA6_txt.Name = "EA6_txt"
        '
        'Champ_EA6
        '
        Me.Champ_EA6.Location = New System.Drawing.Point(125, 286)
        Me.Champ_EA6.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA6.Text = "0"
        Me.Champ_EA6.TabIndex = 41
        Me.Champ_EA6.Name = "Champ_EA6"
        '
        'EA6
        '
        Me.EA6.Location = New System.Drawing.Point(175, 286)
        Me.EA6.Size = New System.Drawing.Size(55, 20)
        Me.EA6.BackColor = System.Drawing.Color.White
        Me.EA6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA6.Text = "0.00"
        Me.EA6.TabIndex = 42
        Me.EA6.Name = "EA6"
        '
        'UA6
        '
        Me.UA6.Location = New System.Drawing.Point(232, 286)
        Me.UA6.Size = New System.Drawing.Size(40, 20)
        Me.UA6.TabIndex = 43
        Me.UA6.Name = "UA6"
        '
        'EA7_txt
        '
        Me.EA7_txt.Location = New System.Drawing.Point(10, 314)
        Me.EA7_txt.Size = New System.Drawing.Size(110, 20)
        Me.EA7_txt.Text = "EA7"
        Me.EA7_txt.TabIndex = 44
        Me.EA7_txt.Name = "EA7_txt"
        '
        'Champ_EA7
        '
        Me.Champ_EA7.Location = New System.Drawing.Point(125, 314)
        Me.Champ_EA7.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EA7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_EA7.Text = "0"
        Me.Champ_EA7.TabIndex = 45
        Me.Champ_EA7.Name = "Champ_EA7"
        '
        'EA7
        '
        Me.EA7.Location = New System.Drawing.Point(175, 314)
        Me.EA7.Size = New System.Drawing.Size(55, 20)
        Me.EA7.BackColor = System.Drawing.Color.White
        Me.EA7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EA7.Text = "0.00"
        Me.EA7.TabIndex = 46
        Me.EA7.Name = "EA7"
        '
        'UA7
        '
        Me.UA7.Location = New System.Drawing.Point(232, 314)
        Me.UA7.Size = New System.Drawing.Size(40, 20)
        Me.UA7.TabIndex = 47
        Me.UA7.Name = "UA7"
        '
        'EL0_txt
        '
        Me.EL0_txt.Location = New System.Drawing.Point(285, 118)
        Me.EL0_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL0_txt.Text = "EL0"
        Me.EL0_txt.TabIndex = 48
        Me.EL0_txt.Name = "EL0_txt"
        '
        'Champ_EL0
        '
        Me.Champ_EL0.Location = New System.Drawing.Point(390, 118)
        Me.Champ_EL0.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL0.TabIndex = 49
        Me.Champ_EL0.Name = "Champ_EL0"
        '
        'EL0
        '
        Me.EL0.Location = New System.Drawing.Point(440, 118)
        Me.EL0.Size = New System.Drawing.Size(20, 20)
        Me.EL0.BackColor = System.Drawing.Color.LimeGreen
        Me.EL0.TabIndex = 50
        Me.EL0.Name = "EL0"
        '
        'Champ_fixe0
        '
        Me.Champ_fixe0.Location = New System.Drawing.Point(463, 118)
        Me.Champ_fixe0.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe0.Text = "0"
        Me.Champ_fixe0.TabIndex = 51
        Me.Champ_fixe0.Name = "Champ_fixe0"
        '
        'CAL_LOG0
        '
        Me.CAL_LOG0.Location = New System.Drawing.Point(503, 118)
        Me.CAL_LOG0.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG0.TabIndex = 52
        Me.CAL_LOG0.Name = "CAL_LOG0"
        '
        'EL1_txt
        '
        Me.EL1_txt.Location = New System.Drawing.Point(285, 146)
        Me.EL1_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL1_txt.Text = "EL1"
        Me.EL1_txt.TabIndex = 53
        Me.EL1_txt.Name = "EL1_txt"
        '
        'Champ_EL1
        '
        Me.Champ_EL1.Location = New System.Drawing.Point(390, 146)
        Me.Champ_EL1.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL1.TabIndex = 54
        Me.Champ_EL1.Name = "Champ_EL1"
        '
        'EL1
        '
        Me.EL1.Location = New System.Drawing.Point(440, 146)
        Me.EL1.Size = New System.Drawing.Size(20, 20)
        Me.EL1.BackColor = System.Drawing.Color.LimeGreen
        Me.EL1.TabIndex = 55
        Me.EL1.Name = "EL1"
        '
        'Champ_fixe1
        '
        Me.Champ_fixe1.Location = New System.Drawing.Point(463, 146)
        Me.Champ_fixe1.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe1.Text = "0"
        Me.Champ_fixe1.TabIndex = 56
        Me.Champ_fixe1.Name = "Champ_fixe1"
        '
        'CAL_LOG1
        '
        Me.CAL_LOG1.Location = New System.Drawing.Point(503, 146)
        Me.CAL_LOG1.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG1.TabIndex = 57
        Me.CAL_LOG1.Name = "CAL_LOG1"
        '
        'EL2_txt
        '
        Me.EL2_txt.Location = New System.Drawing.Point(285, 174)
        Me.EL2_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL2_txt.Text = "EL2"
        Me.EL2_txt.TabIndex = 58
        Me.EL2_txt.Name = "EL2_txt"
        '
        'Champ_EL2
        '
        Me.Champ_EL2.Location = New System.Drawing.Point(390, 174)
        Me.Champ_EL2.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL2.TabIndex = 59
        Me.Champ_EL2.Name = "Champ_EL2"
        '
        'EL2
        '
        Me.EL2.Location = New System.Drawing.Point(440, 174)
        Me.EL2.Size = New System.Drawing.Size(20, 20)
        Me.EL2.BackColor = System.Drawing.Color.LimeGreen
        Me.EL2.TabIndex = 60
        Me.EL2.Name = "EL2"
        '
        'Champ_fixe2
        '
        Me.Champ_fixe2.Location = New System.Drawing.Point(463, 174)
        Me.Champ_fixe2.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe2.Text = "0"
        Me.Champ_fixe2.TabIndex = 61
        Me.Champ_fixe2.Name = "Champ_fixe2"
        '
        'CAL_LOG2
        '
        Me.CAL_LOG2.Location = New System.Drawing.Point(503, 174)
        Me.CAL_LOG2.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG2.TabIndex = 62
        Me.CAL_LOG2.Name = "CAL_LOG2"
        '
        'EL3_txt
        '
        Me.EL3_txt.Location = New System.Drawing.Point(285, 202)
        Me.EL3_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL3_txt.Text = "EL3"
        Me.EL3_txt.TabIndex = 63
        Me.EL3_txt.Name = "EL3_txt"
        '
        'Champ_EL3
        '
        Me.Champ_EL3.Location = New System.Drawing.Point(390, 202)
        Me.Champ_EL3.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL3.TabIndex = 64
        Me.Champ_EL3.Name = "Champ_EL3"
        '
        'EL3
        '
        Me.EL3.Location = New System.Drawing.Point(440, 202)
        Me.EL3.Size = New System.Drawing.Size(20, 20)
        Me.EL3.BackColor = System.Drawing.Color.LimeGreen
        Me.EL3.TabIndex = 65
        Me.EL3.Name = "EL3"
        '
        'Champ_fixe3
        '
        Me.Champ_fixe3.Location = New System.Drawing.Point(463, 202)
        Me.Champ_fixe3.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe3.Text = "0"
        Me.Champ_fixe3.TabIndex = 66
        Me.Champ_fixe3.Name = "Champ_fixe3"
        '
        'CAL_LOG3
        '
        Me.CAL_LOG3.Location = New System.Drawing.Point(503, 202)
        Me.CAL_LOG3.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG3.TabIndex = 67
        Me.CAL_LOG3.Name = "CAL_LOG3"
        '
        'EL4_txt
        '
        Me.EL4_txt.Location = New System.Drawing.Point(285, 230)
        Me.EL4_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL4_txt.Text = "EL4"
        Me.EL4_txt.TabIndex = 68
        Me.EL4_txt.Name = "EL4_txt"
        '
        'Champ_EL4
        '
        Me.Champ_EL4.Location = New System.Drawing.Point(390, 230)
        Me.Champ_EL4.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL4.TabIndex = 69
        Me.Champ_EL4.Name = "Champ_EL4"
        '
        'EL4
        '
        Me.EL4.Location = New System.Drawing.Point(440, 230)
        Me.EL4.Size = New System.Drawing.Size(20, 20)
        Me.EL4.BackColor = System.Drawing.Color.LimeGreen
        Me.EL4.TabIndex = 70
        Me.EL4.Name = "EL4"
        '
        'Champ_fixe4
        '
        Me.Champ_fixe4.Location = New System.Drawing.Point(463, 230)
        Me.Champ_fixe4.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe4.Text = "0"
        Me.Champ_fixe4.TabIndex = 71
        Me.Champ_fixe4.Name = "Champ_fixe4"
        '
        'CAL_LOG4
        '
        Me.CAL_LOG4.Location = New System.Drawing.Point(503, 230)
        Me.CAL_LOG4.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG4.TabIndex = 72
        Me.CAL_LOG4.Name = "CAL_LOG4"
        '
        'EL5_txt
        '
        Me.EL5_txt.Location = New System.Drawing.Point(285, 258)
        Me.EL5_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL5_txt.Text = "EL5"
        Me.EL5_txt.TabIndex = 73
        Me.EL5_txt.Name = "EL5_txt"
        '
        'Champ_EL5
        '
        Me.Champ_EL5.Location = New System.Drawing.Point(390, 258)
        Me.Champ_EL5.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL5.TabIndex = 74
        Me.Champ_EL5.Name = "Champ_EL5"
        '
        'EL5
        '
        Me.EL5.Location = New System.Drawing.Point(440, 258)
        Me.EL5.Size = New System.Drawing.Size(20, 20)
        Me.EL5.BackColor = System.Drawing.Color.LimeGreen
        Me.EL5.TabIndex = 75
        Me.EL5.Name = "EL5"
        '
        'Champ_fixe5
        '
        Me.Champ_fixe5.Location = New System.Drawing.Point(463, 258)
        Me.Champ_fixe5.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe5.Text = "0"
        Me.Champ_fixe5.TabIndex = 76
        Me.Champ_fixe5.Name = "Champ_fixe5"
        '
        'CAL_LOG5
        '
        Me.CAL_LOG5.Location = New System.Drawing.Point(503, 258)
        Me.CAL_LOG5.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG5.TabIndex = 77
        Me.CAL_LOG5.Name = "CAL_LOG5"
        '
        'EL6_txt
        '
        Me.EL6_txt.Location = New System.Drawing.Point(285, 286)
        Me.EL6_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL6_txt.Text = "EL6"
        Me.EL6_txt.TabIndex = 78
        Me.EL6_txt.Name = "EL6_txt"
        '
        'Champ_EL6
        '
        Me.Champ_EL6.Location = New System.Drawing.Point(390, 286)
        Me.Champ_EL6.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL6.TabIndex = 79
        Me.Champ_EL6.Name = "Champ_EL6"
        '
        'EL6
        '
        Me.EL6.Location = New System.Drawing.Point(440, 286)
        Me.EL6.Size = New System.Drawing.Size(20, 20)
        Me.EL6.BackColor = System.Drawing.Color.LimeGreen
        Me.EL6.TabIndex = 80
        Me.EL6.Name = "EL6"
        '
        'Champ_fixe6
        '
        Me.Champ_fixe6.Location = New System.Drawing.Point(463, 286)
        Me.Champ_fixe6.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe6.Text = "0"
        Me.Champ_fixe6.TabIndex = 81
        Me.Champ_fixe6.Name = "Champ_fixe6"
        '
        'CAL_LOG6
        '
        Me.CAL_LOG6.Location = New System.Drawing.Point(503, 286)
        Me.CAL_LOG6.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG6.TabIndex = 82
        Me.CAL_LOG6.Name = "CAL_LOG6"
        '
        'EL7_txt
        '
        Me.EL7_txt.Location = New System.Drawing.Point(285, 314)
        Me.EL7_txt.Size = New System.Drawing.Size(100, 20)
        Me.EL7_txt.Text = "EL7"
        Me.EL7_txt.TabIndex = 83
        Me.EL7_txt.Name = "EL7_txt"
        '
        'Champ_EL7
        '
        Me.Champ_EL7.Location = New System.Drawing.Point(390, 314)
        Me.Champ_EL7.Size = New System.Drawing.Size(45, 20)
        Me.Champ_EL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Champ_EL7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Champ_EL7.TabIndex = 84
        Me.Champ_EL7.Name = "Champ_EL7"
        '
        'EL7
        '
        Me.EL7.Location = New System.Drawing.Point(440, 314)
        Me.EL7.Size = New System.Drawing.Size(20, 20)
        Me.EL7.BackColor = System.Drawing.Color.LimeGreen
        Me.EL7.TabIndex = 85
        Me.EL7.Name = "EL7"
        '
        'Champ_fixe7
        '
        Me.Champ_fixe7.Location = New System.Drawing.Point(463, 314)
        Me.Champ_fixe7.Size = New System.Drawing.Size(38, 20)
        Me.Champ_fixe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Champ_fixe7.Text = "0"
        Me.Champ_fixe7.TabIndex = 86
        Me.Champ_fixe7.Name = "Champ_fixe7"
        '
        'CAL_LOG7
        '
        Me.CAL_LOG7.Location = New System.Drawing.Point(503, 314)
        Me.CAL_LOG7.Size = New System.Drawing.Size(122, 20)
        Me.CAL_LOG7.TabIndex = 87
        Me.CAL_LOG7.Name = "CAL_LOG7"
        '
        'SL0_txt
        '
        Me.SL0_txt.Location = New System.Drawing.Point(625, 118)
        Me.SL0_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL0_txt.Text = "SL0"
        Me.SL0_txt.TabIndex = 88
        Me.SL0_txt.Name = "SL0_txt"
        '
        'Bouton_SL0
        '
        Me.Bouton_SL0.Location = New System.Drawing.Point(730, 116)
        Me.Bouton_SL0.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL0.Enabled = False
        Me.Bouton_SL0.Text = "On/Off"
        Me.Bouton_SL0.UseVisualStyleBackColor = True
        Me.Bouton_SL0.TabIndex = 89
        Me.Bouton_SL0.Name = "Bouton_SL0"
        '
        'Action_SL0
        '
        Me.Action_SL0.Location = New System.Drawing.Point(795, 118)
        Me.Action_SL0.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL0.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL0.Text = "ON"
        Me.Action_SL0.TabIndex = 90
        Me.Action_SL0.Name = "Action_SL0"
        '
        'SL0
        '
        Me.SL0.Location = New System.Drawing.Point(835, 116)
        Me.SL0.Size = New System.Drawing.Size(30, 24)
        Me.SL0.Enabled = False
        Me.SL0.Text = "0"
        Me.SL0.UseVisualStyleBackColor = True
        Me.SL0.TabIndex = 91
        Me.SL0.Name = "SL0"
        '
        'SL1_txt
        '
        Me.SL1_txt.Location = New System.Drawing.Point(625, 146)
        Me.SL1_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL1_txt.Text = "SL1"
        Me.SL1_txt.TabIndex = 92
        Me.SL1_txt.Name = "SL1_txt"
        '
        'Bouton_SL1
        '
        Me.Bouton_SL1.Location = New System.Drawing.Point(730, 144)
        Me.Bouton_SL1.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL1.Enabled = False
        Me.Bouton_SL1.Text = "On/Off"
        Me.Bouton_SL1.UseVisualStyleBackColor = True
        Me.Bouton_SL1.TabIndex = 93
        Me.Bouton_SL1.Name = "Bouton_SL1"
        '
        'Action_SL1
        '
        Me.Action_SL1.Location = New System.Drawing.Point(795, 146)
        Me.Action_SL1.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL1.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL1.Text = "ON"
        Me.Action_SL1.TabIndex = 94
        Me.Action_SL1.Name = "Action_SL1"
        '
        'SL1
        '
        Me.SL1.Location = New System.Drawing.Point(835, 144)
        Me.SL1.Size = New System.Drawing.Size(30, 24)
        Me.SL1.Enabled = False
        Me.SL1.Text = "1"
        Me.SL1.UseVisualStyleBackColor = True
        Me.SL1.TabIndex = 95
        Me.SL1.Name = "SL1"
        '
        'SL2_txt
        '
        Me.SL2_txt.Location = New System.Drawing.Point(625, 174)
        Me.SL2_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL2_txt.Text = "SL2"
        Me.SL2_txt.TabIndex = 96
        Me.SL2_txt.Name = "SL2_txt"
        '
        'Bouton_SL2
        '
        Me.Bouton_SL2.Location = New System.Drawing.Point(730, 172)
        Me.Bouton_SL2.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL2.Enabled = False
        Me.Bouton_SL2.Text = "On/Off"
        Me.Bouton_SL2.UseVisualStyleBackColor = True
        Me.Bouton_SL2.TabIndex = 97
        Me.Bouton_SL2.Name = "Bouton_SL2"
        '
        'Action_SL2
        '
        Me.Action_SL2.Location = New System.Drawing.Point(795, 174)
        Me.Action_SL2.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL2.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL2.Text = "ON"
        Me.Action_SL2.TabIndex = 98
        Me.Action_SL2.Name = "Action_SL2"
        '
        'SL2
        '
        Me.SL2.Location = New System.Drawing.Point(835, 172)
        Me.SL2.Size = New System.Drawing.Size(30, 24)
        Me.SL2.Enabled = False
        Me.SL2.Text = "2"
        Me.SL2.UseVisualStyleBackColor = True
        Me.SL2.TabIndex = 99
        Me.SL2.Name = "SL2"
        '
        'SL3_txt
        '
        Me.SL3_txt.Location = New System.Drawing.Point(625, 202)
        Me.SL3_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL3_txt.Text = "SL3"
        Me.SL3_txt.TabIndex = 100
        Me.SL3_txt.Name = "SL3_txt"
        '
        'Bouton_SL3
        '
        Me.Bouton_SL3.Location = New System.Drawing.Point(730, 200)
        Me.Bouton_SL3.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL3.Enabled = False
        Me.Bouton_SL3.Text = "On/Off"
        Me.Bouton_SL3.UseVisualStyleBackColor = True
        Me.Bouton_SL3.TabIndex = 101
        Me.Bouton_SL3.Name = "Bouton_SL3"
        '
        'Action_SL3
        '
        Me.Action_SL3.Location = New System.Drawing.Point(795, 202)
        Me.Action_SL3.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL3.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL3.Text = "ON"
        Me.Action_SL3.TabIndex = 102
        Me.Action_SL3.Name = "Action_SL3"
        '
        'SL3
        '
        Me.SL3.Location = New System.Drawing.Point(835, 200)
        Me.SL3.Size = New System.Drawing.Size(30, 24)
        Me.SL3.Enabled = False
        Me.SL3.Text = "3"
        Me.SL3.UseVisualStyleBackColor = True
        Me.SL3.TabIndex = 103
        Me.SL3.Name = "SL3"
        '
        'SL4_txt
        '
        Me.SL4_txt.Location = New System.Drawing.Point(625, 230)
        Me.SL4_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL4_txt.Text = "SL4"
        Me.SL4_txt.TabIndex = 104
        Me.SL4_txt.Name = "SL4_txt"
        '
        'Bouton_SL4
        '
        Me.Bouton_SL4.Location = New System.Drawing.Point(730, 228)
        Me.Bouton_SL4.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL4.Enabled = False
        Me.Bouton_SL4.Text = "On/Off"
        Me.Bouton_SL4.UseVisualStyleBackColor = True
        Me.Bouton_SL4.TabIndex = 105
        Me.Bouton_SL4.Name = "Bouton_SL4"
        '
        'Action_SL4
        '
        Me.Action_SL4.Location = New System.Drawing.Point(795, 230)
        Me.Action_SL4.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL4.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL4.Text = "ON"
        Me.Action_SL4.TabIndex = 106
        Me.Action_SL4.Name = "Action_SL4"
        '
        'SL4
        '
        Me.SL4.Location = New System.Drawing.Point(835, 228)
        Me.SL4.Size = New System.Drawing.Size(30, 24)
        Me.SL4.Enabled = False
        Me.SL4.Text = "4"
        Me.SL4.UseVisualStyleBackColor = True
        Me.SL4.TabIndex = 107
        Me.SL4.Name = "SL4"
        '
        'SL5_txt
        '
        Me.SL5_txt.Location = New System.Drawing.Point(625, 258)
        Me.SL5_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL5_txt.Text = "SL5"
        Me.SL5_txt.TabIndex = 108
        Me.SL5_txt.Name = "SL5_txt"
        '
        'Bouton_SL5
        '
        Me.Bouton_SL5.Location = New System.Drawing.Point(730, 256)
        Me.Bouton_SL5.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL5.Enabled = False
        Me.Bouton_SL5.Text = "On/Off"
        Me.Bouton_SL5.UseVisualStyleBackColor = True
        Me.Bouton_SL5.TabIndex = 109
        Me.Bouton_SL5.Name = "Bouton_SL5"
        '
        'Action_SL5
        '
        Me.Action_SL5.Location = New System.Drawing.Point(795, 258)
        Me.Action_SL5.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL5.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL5.Text = "ON"
        Me.Action_SL5.TabIndex = 110
        Me.Action_SL5.Name = "Action_SL5"
        '
        'SL5
        '
        Me.SL5.Location = New System.Drawing.Point(835, 256)
        Me.SL5.Size = New System.Drawing.Size(30, 24)
        Me.SL5.Enabled = False
        Me.SL5.Text = "5"
        Me.SL5.UseVisualStyleBackColor = True
        Me.SL5.TabIndex = 111
        Me.SL5.Name = "SL5"
        '
        'SL6_txt
        '
        Me.SL6_txt.Location = New System.Drawing.Point(625, 286)
        Me.SL6_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL6_txt.Text = "SL6"
        Me.SL6_txt.TabIndex = 112
        Me.SL6_txt.Name = "SL6_txt"
        '
        'Bouton_SL6
        '
        Me.Bouton_SL6.Location = New System.Drawing.Point(730, 284)
        Me.Bouton_SL6.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL6.Enabled = False
        Me.Bouton_SL6.Text = "On/Off"
        Me.Bouton_SL6.UseVisualStyleBackColor = True
        Me.Bouton_SL6.TabIndex = 113
        Me.Bouton_SL6.Name = "Bouton_SL6"
        '
        'Action_SL6
        '
        Me.Action_SL6.Location = New System.Drawing.Point(795, 286)
        Me.Action_SL6.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL6.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL6.Text = "ON"
        Me.Action_SL6.TabIndex = 114
        Me.Action_SL6.Name = "Action_SL6"
        '
        'SL6
        '
        Me.SL6.Location = New System.Drawing.Point(835, 284)
        Me.SL6.Size = New System.Drawing.Size(30, 24)
        Me.SL6.Enabled = False
        Me.SL6.Text = "6"
        Me.SL6.UseVisualStyleBackColor = True
        Me.SL6.TabIndex = 115
        Me.SL6.Name = "SL6"
        '
        'SL7_txt
        '
        Me.SL7_txt.Location = New System.Drawing.Point(625, 314)
        Me.SL7_txt.Size = New System.Drawing.Size(100, 20)
        Me.SL7_txt.Text = "SL7"
        Me.SL7_txt.TabIndex = 116
        Me.SL7_txt.Name = "SL7_txt"
        '
        'Bouton_SL7
        '
        Me.Bouton_SL7.Location = New System.Drawing.Point(730, 312)
        Me.Bouton_SL7.Size = New System.Drawing.Size(60, 24)
        Me.Bouton_SL7.Enabled = False
        Me.Bouton_SL7.Text = "On/Off"
        Me.Bouton_SL7.UseVisualStyleBackColor = True
        Me.Bouton_SL7.TabIndex = 117
        Me.Bouton_SL7.Name = "Bouton_SL7"
        '
        'Action_SL7
        '
        Me.Action_SL7.Location = New System.Drawing.Point(795, 314)
        Me.Action_SL7.Size = New System.Drawing.Size(35, 20)
        Me.Action_SL7.BackColor = System.Drawing.Color.LimeGreen
        Me.Action_SL7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Action_SL7.Text = "ON"
        Me.Action_SL7.TabIndex = 118
        Me.Action_SL7.Name = "Action_SL7"
        '
        'SL7
        '
        Me.SL7.Location = New System.Drawing.Point(835, 312)
        Me.SL7.Size = New System.Drawing.Size(30, 24)
        Me.SL7.Enabled = False
        Me.SL7.Text = "7"
        Me.SL7.UseVisualStyleBackColor = True
        Me.SL7.TabIndex = 119
        Me.SL7.Name = "SL7"
        '
        'Quitter
        '
        Me.Quitter.Location = New System.Drawing.Point(780, 350)
        Me.Quitter.Size = New System.Drawing.Size(85, 26)
        Me.Quitter.Text = "Quitter"
        Me.Quitter.UseVisualStyleBackColor = True
        Me.Quitter.TabIndex = 120
        Me.Quitter.Name = "Quitter"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Interface1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 390)
        Me.Controls.Add(Me.TxtStatut)
        Me.Controls.Add(Me.Aff_Num_serie)
        Me.Controls.Add(Me.nom)
        Me.Controls.Add(Me.statutserveur)
        Me.Controls.Add(Me.interface1_connectee)
        Me.Controls.Add(Me.btn_Clients)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Config_Carte)
        Me.Controls.Add(Me.Config_bouton)
        Me.Controls.Add(Me.New_Configuration)
        Me.Controls.Add(Me.Attcnx)
        Me.Controls.Add(Me.PuissanceCalc)
        Me.Controls.Add(Me.L_EA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.EA0_txt)
        Me.Controls.Add(Me.Champ_EA0)
        Me.Controls.Add(Me.EA0)
        Me.Controls.Add(Me.UA0)
        Me.Controls.Add(Me.EA1_txt)
        Me.Controls.Add(Me.Champ_EA1)
        Me.Controls.Add(Me.EA1)
        Me.Controls.Add(Me.UA1)
        Me.Controls.Add(Me.EA2_txt)
        Me.Controls.Add(Me.Champ_EA2)
        Me.Controls.Add(Me.EA2)
        Me.Controls.Add(Me.UA2)
        Me.Controls.Add(Me.EA3_txt)
        Me.Controls.Add(Me.Champ_EA3)
        Me.Controls.Add(Me.EA3)
        Me.Controls.Add(Me.UA3)
        Me.Controls.Add(Me.EA4_txt)
        Me.Controls.Add(Me.Champ_EA4)
        Me.Controls.Add(Me.EA4)
        Me.Controls.Add(Me.UA4)
        Me.Controls.Add(Me.EA5_txt)
        Me.Controls.Add(Me.Champ_EA5)
        Me.Controls.Add(Me.EA5)
        Me.Controls.Add(Me.UA5)
        Me.Controls.Add(Me.EA6_txt)
        Me.Controls.Add(Me.Champ_EA6)
        Me.Controls.Add(Me.EA6)
        Me.Controls.Add(Me.UA6)
        Me.Controls.Add(Me.EA7_txt)
        Me.Controls.Add(Me.Champ_EA7)
        Me.Controls.Add(Me.EA7)
        Me.Controls.Add(Me.UA7)
        Me.Controls.Add(Me.EL0_txt)
        Me.Controls.Add(Me.Champ_EL0)
        Me.Controls.Add(Me.EL0)
        Me.Controls.Add(Me.Champ_fixe0)
        Me.Controls.Add(Me.CAL_LOG0)
        Me.Controls.Add(Me.EL1_txt)
        Me.Controls.Add(Me.Champ_EL1)
        Me.Controls.Add(Me.EL1)
        Me.Controls.Add(Me.Champ_fixe1)
        Me.Controls.Add(Me.CAL_LOG1)
        Me.Controls.Add(Me.EL2_txt)
        Me.Controls.Add(Me.Champ_EL2)
        Me.Controls.Add(Me.EL2)
        Me.Controls.Add(Me.Champ_fixe2)
        Me.Controls.Add(Me.CAL_LOG2)
        Me.Controls.Add(Me.EL3_txt)
        Me.Controls.Add(Me.Champ_EL3)
        Me.Controls.Add(Me.EL3)
        Me.Controls.Add(Me.Champ_fixe3)
        Me.Controls.Add(Me.CAL_LOG3)
        Me.Controls.Add(Me.EL4_txt)
        Me.Controls.Add(Me.Champ_EL4)
        Me.Controls.Add(Me.EL4)
        Me.Controls.Add(Me.Champ_fixe4)
        Me.Controls.Add(Me.CAL_LOG4)
        Me.Controls.Add(Me.EL5_txt)
        Me.Controls.Add(Me.Champ_EL5)
        Me.Controls.Add(Me.EL5)
        Me.Controls.Add(Me.Champ_fixe5)
        Me.Controls.Add(Me.CAL_LOG5)
        Me.Controls.Add(Me.EL6_txt)
        Me.Controls.Add(Me.Champ_EL6)
        Me.Controls.Add(Me.EL6)
        Me.Controls.Add(Me.Champ_fixe6)
        Me.Controls.Add(Me.CAL_LOG6)
        Me.Controls.Add(Me.EL7_txt)
        Me.Controls.Add(Me.Champ_EL7)
        Me.Controls.Add(Me.EL7)
        Me.Controls.Add(Me.Champ_fixe7)
        Me.Controls.Add(Me.CAL_LOG7)
        Me.Controls.Add(Me.SL0_txt)
        Me.Controls.Add(Me.Bouton_SL0)
        Me.Controls.Add(Me.Action_SL0)
        Me.Controls.Add(Me.SL0)
        Me.Controls.Add(Me.SL1_txt)
        Me.Controls.Add(Me.Bouton_SL1)
        Me.Controls.Add(Me.Action_SL1)
        Me.Controls.Add(Me.SL1)
        Me.Controls.Add(Me.SL2_txt)
        Me.Controls.Add(Me.Bouton_SL2)
        Me.Controls.Add(Me.Action_SL2)
        Me.Controls.Add(Me.SL2)
        Me.Controls.Add(Me.SL3_txt)
        Me.Controls.Add(Me.Bouton_SL3)
        Me.Controls.Add(Me.Action_SL3)
        Me.Controls.Add(Me.SL3)
        Me.Controls.Add(Me.SL4_txt)
        Me.Controls.Add(Me.Bouton_SL4)
        Me.Controls.Add(Me.Action_SL4)
        Me.Controls.Add(Me.SL4)
        Me.Controls.Add(Me.SL5_txt)
        Me.Controls.Add(Me.Bouton_SL5)
        Me.Controls.Add(Me.Action_SL5)
        Me.Controls.Add(Me.SL5)
        Me.Controls.Add(Me.SL6_txt)
        Me.Controls.Add(Me.Bouton_SL6)
        Me.Controls.Add(Me.Action_SL6)
        Me.Controls.Add(Me.SL6)
        Me.Controls.Add(Me.SL7_txt)
        Me.Controls.Add(Me.Bouton_SL7)
        Me.Controls.Add(Me.Action_SL7)
        Me.Controls.Add(Me.SL7)
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Interface1"
        Me.Text = "Interface"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
