Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FichierDialog = New System.Data.DataView()
        Me.TimerTestCom = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonOpenSelectDialog = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Rafraichir = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemNouveau = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemModifierPavé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ratioTensionMax = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.DV_Config_Titre = New System.Data.DataView()
        Me.DV_Config_Courbes = New System.Data.DataView()
        Me.DV_Carte_Liste = New System.Data.DataView()
        Me.Ajouter_Capteur = New System.Windows.Forms.Button()
        Me.Supprimer_Capteur = New System.Windows.Forms.Button()
        Me.DV_Capteur = New System.Data.DataView()
        Me.NumeroCarte_VoiesCapteur = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Deplacer_Descendre = New System.Windows.Forms.Button()
        Me.Deplacer_Monter = New System.Windows.Forms.Button()
        Me.Navigateur = New System.Windows.Forms.WebBrowser()
        Me.Rafr_Capteurs_Connectes = New System.Windows.Forms.Button()
        Me.VoiesCapteur = New System.Windows.Forms.Label()
        Me.AjouterIJ = New System.Windows.Forms.Button()
        Me.ToolStripTextBox1 = New System.Windows.Forms.TextBox()
        Me.ratioTension = New System.Windows.Forms.Timer(Me.components)
        Me.DS_F1_Capteur = New Acquisition.Dataset3()
        Me.CarteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_F1 = New Acquisition.Dataset1()
        Me.DataSet41 = New Acquisition.DataSet4()
        Me.Francais_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Anglais_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Espagnol_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Config_Capteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Tp_reseau = New System.Windows.Forms.Label()
        Me.Maintenance = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer_Maj_traitement = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_maj_bd = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_message_de_fin = New System.Windows.Forms.Timer(Me.components)
        Me.timer_securite_off = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.thermocouples_prise_temp = New System.Windows.Forms.Timer(Me.components)
        Me.reseau_respiratoire = New System.Windows.Forms.Timer(Me.components)
        CType(Me.FichierDialog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DV_Config_Titre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DV_Config_Courbes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DV_Carte_Liste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DV_Capteur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_F1_Capteur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_F1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerTestCom
        '
        Me.TimerTestCom.Interval = 1000
        '
        'ButtonOpenSelectDialog
        '
        resources.ApplyResources(Me.ButtonOpenSelectDialog, "ButtonOpenSelectDialog")
        Me.ButtonOpenSelectDialog.Name = "ButtonOpenSelectDialog"
        Me.HelpProvider1.SetShowHelp(Me.ButtonOpenSelectDialog, CType(resources.GetObject("ButtonOpenSelectDialog.ShowHelp"), Boolean))
        Me.ButtonOpenSelectDialog.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "testAcqOuvrir.rtf"
        '
        'Rafraichir
        '
        Me.Rafraichir.Interval = 60000
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem17, Me.ToolStripMenuItem31, Me.ToolStripMenuItem6, Me.ToolStripMenuItem14, Me.ToolStripMenuItem13, Me.ToolStripSplitButton2})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.HelpProvider1.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp"), Boolean))
        Me.MenuStrip1.ShowItemToolTips = True
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItemNouveau, Me.ToolStripSeparator7, Me.ToolStripMenuItem28, Me.ToolStripSeparator3})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripMenuItemNouveau
        '
        Me.ToolStripMenuItemNouveau.Name = "ToolStripMenuItemNouveau"
        resources.ApplyResources(Me.ToolStripMenuItemNouveau, "ToolStripMenuItemNouveau")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32, Me.ToolStripMenuItem33})
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        resources.ApplyResources(Me.ToolStripMenuItem32, "ToolStripMenuItem32")
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        resources.ApplyResources(Me.ToolStripMenuItem33, "ToolStripMenuItem33")
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator12})
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        resources.ApplyResources(Me.ToolStripMenuItem31, "ToolStripMenuItem31")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripSeparator11, Me.ToolStripMenuItem8, Me.ToolStripSeparator8, Me.ToolStripMenuItem4, Me.ToolStripMenuItem18, Me.ToolStripMenuItem9, Me.Config_Capteur, Me.ToolStripMenuItem34})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.PaleTurquoise
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Francais_ToolStripMenuItem, Me.Anglais_ToolStripMenuItem, Me.Espagnol_ToolStripMenuItem, Me.ToolStripMenuItem36})
        '
        'Francais_ToolStripMenuItem
        '
        Me.Francais_ToolStripMenuItem.Image = Global.Acquisition.My.Resources.Resources.fr_drap
        Me.Francais_ToolStripMenuItem.Name = "Francais_ToolStripMenuItem"
        resources.ApplyResources(Me.Francais_ToolStripMenuItem, "Francais_ToolStripMenuItem")
        '
        'Anglais_ToolStripMenuItem
        '
        Me.Anglais_ToolStripMenuItem.Image = Global.Acquisition.My.Resources.Resources.Gb_drap
        Me.Anglais_ToolStripMenuItem.Name = "Anglais_ToolStripMenuItem"
        resources.ApplyResources(Me.Anglais_ToolStripMenuItem, "Anglais_ToolStripMenuItem")
        '
        'Espagnol_ToolStripMenuItem
        '
        Me.Espagnol_ToolStripMenuItem.Image = Global.Acquisition.My.Resources.Resources.Es_drap
        Me.Espagnol_ToolStripMenuItem.Name = "Espagnol_ToolStripMenuItem"
        resources.ApplyResources(Me.Espagnol_ToolStripMenuItem, "Espagnol_ToolStripMenuItem")
        '
        'Config_Capteur
        '
        Me.Config_Capteur.Name = "Config_Capteur"
        resources.ApplyResources(Me.Config_Capteur, "Config_Capteur")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem35})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.AutoToolTip = True
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        resources.ApplyResources(Me.ToolStripMenuItem35, "ToolStripMenuItem35")
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.ToolStripSplitButton2, "ToolStripSplitButton2")
        Me.ToolStripSplitButton2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItemModifierPavé})
        Me.ToolStripSplitButton2.Image = Global.Acquisition.My.Resources.Resources.On
        Me.ToolStripSplitButton2.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = Global.Acquisition.My.Resources.Resources.Stop
        resources.ApplyResources(Me.ToolStripMenuItem29, "ToolStripMenuItem29")
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Image = Global.Acquisition.My.Resources.Resources.combo
        resources.ApplyResources(Me.ToolStripMenuItem30, "ToolStripMenuItem30")
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        '
        'ToolStripMenuItemModifierPavé
        '
        Me.ToolStripMenuItemModifierPavé.Image = Global.Acquisition.My.Resources.Resources.On
        resources.ApplyResources(Me.ToolStripMenuItemModifierPavé, "ToolStripMenuItemModifierPavé")
        Me.ToolStripMenuItemModifierPavé.Name = "ToolStripMenuItemModifierPavé"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        resources.ApplyResources(Me.ToolStripMenuItem34, "ToolStripMenuItem34")
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        resources.ApplyResources(Me.ToolStripMenuItem36, "ToolStripMenuItem36")
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        resources.ApplyResources(Me.ToolStripMenuItem37, "ToolStripMenuItem37")
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        resources.ApplyResources(Me.ToolStripTextBox2, "ToolStripTextBox2")
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("ToolStripComboBox1.AutoCompleteCustomSource"), resources.GetString("ToolStripComboBox1.AutoCompleteCustomSource1")})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        resources.ApplyResources(Me.ToolStripComboBox1, "ToolStripComboBox1")
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Image = Global.Acquisition.My.Resources.Resources.Stop
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = Global.Acquisition.My.Resources.Resources.PCRign7
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'Tp_reseau
        '
        resources.ApplyResources(Me.Tp_reseau, "Tp_reseau")
        Me.Tp_reseau.ForeColor = System.Drawing.Color.Red
        Me.Tp_reseau.Name = "Tp_reseau"
        '
        'Maintenance
        '
        resources.ApplyResources(Me.Maintenance, "Maintenance")
        Me.Maintenance.Name = "Maintenance"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer_message_de_fin
        '
        Me.Timer_message_de_fin.Interval = 300
        '
        'timer_securite_off
        '
        Me.timer_securite_off.Interval = 1000
        '
        'Ajouter_Capteur
        '
        resources.ApplyResources(Me.Ajouter_Capteur, "Ajouter_Capteur")
        Me.Ajouter_Capteur.Name = "Ajouter_Capteur"
        Me.HelpProvider1.SetShowHelp(Me.Ajouter_Capteur, CType(resources.GetObject("Ajouter_Capteur.ShowHelp"), Boolean))
        Me.Ajouter_Capteur.UseVisualStyleBackColor = True
        '
        'Supprimer_Capteur
        '
        resources.ApplyResources(Me.Supprimer_Capteur, "Supprimer_Capteur")
        Me.Supprimer_Capteur.AutoEllipsis = True
        Me.Supprimer_Capteur.BackColor = System.Drawing.Color.Silver
        Me.Supprimer_Capteur.Name = "Supprimer_Capteur"
        Me.HelpProvider1.SetShowHelp(Me.Supprimer_Capteur, CType(resources.GetObject("Supprimer_Capteur.ShowHelp"), Boolean))
        Me.Supprimer_Capteur.UseVisualStyleBackColor = False
        '
        'NumeroCarte_VoiesCapteur
        '
        resources.ApplyResources(Me.NumeroCarte_VoiesCapteur, "NumeroCarte_VoiesCapteur")
        Me.NumeroCarte_VoiesCapteur.ForeColor = System.Drawing.Color.Red
        Me.NumeroCarte_VoiesCapteur.Name = "NumeroCarte_VoiesCapteur"
        Me.HelpProvider1.SetShowHelp(Me.NumeroCarte_VoiesCapteur, CType(resources.GetObject("NumeroCarte_VoiesCapteur.ShowHelp"), Boolean))
        '
        'HelpProvider1
        '
        resources.ApplyResources(Me.HelpProvider1, "HelpProvider1")
        '
        'Deplacer_Descendre
        '
        resources.ApplyResources(Me.Deplacer_Descendre, "Deplacer_Descendre")
        Me.Deplacer_Descendre.Name = "Deplacer_Descendre"
        Me.HelpProvider1.SetShowHelp(Me.Deplacer_Descendre, CType(resources.GetObject("Deplacer_Descendre.ShowHelp"), Boolean))
        Me.Deplacer_Descendre.UseVisualStyleBackColor = True
        '
        'Deplacer_Monter
        '
        resources.ApplyResources(Me.Deplacer_Monter, "Deplacer_Monter")
        Me.Deplacer_Monter.Name = "Deplacer_Monter"
        Me.HelpProvider1.SetShowHelp(Me.Deplacer_Monter, CType(resources.GetObject("Deplacer_Monter.ShowHelp"), Boolean))
        Me.Deplacer_Monter.UseVisualStyleBackColor = True
        '
        'Navigateur
        '
        resources.ApplyResources(Me.Navigateur, "Navigateur")
        Me.Navigateur.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Navigateur.Name = "Navigateur"
        Me.HelpProvider1.SetShowHelp(Me.Navigateur, CType(resources.GetObject("Navigateur.ShowHelp"), Boolean))
        '
        'Rafr_Capteurs_Connectes
        '
        resources.ApplyResources(Me.Rafr_Capteurs_Connectes, "Rafr_Capteurs_Connectes")
        Me.Rafr_Capteurs_Connectes.MaximumSize = New System.Drawing.Size(89, 27)
        Me.Rafr_Capteurs_Connectes.MinimumSize = New System.Drawing.Size(89, 27)
        Me.Rafr_Capteurs_Connectes.Name = "Rafr_Capteurs_Connectes"
        Me.HelpProvider1.SetShowHelp(Me.Rafr_Capteurs_Connectes, CType(resources.GetObject("Rafr_Capteurs_Connectes.ShowHelp"), Boolean))
        Me.Rafr_Capteurs_Connectes.UseVisualStyleBackColor = True
        '
        'VoiesCapteur
        '
        resources.ApplyResources(Me.VoiesCapteur, "VoiesCapteur")
        Me.VoiesCapteur.Name = "VoiesCapteur"
        Me.HelpProvider1.SetShowHelp(Me.VoiesCapteur, CType(resources.GetObject("VoiesCapteur.ShowHelp"), Boolean))
        '
        'AjouterIJ
        '
        resources.ApplyResources(Me.AjouterIJ, "AjouterIJ")
        Me.AjouterIJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AjouterIJ.Name = "AjouterIJ"
        Me.HelpProvider1.SetShowHelp(Me.AjouterIJ, CType(resources.GetObject("AjouterIJ.ShowHelp"), Boolean))
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.ToolStripTextBox1, CType(resources.GetObject("ToolStripTextBox1.ShowHelp"), Boolean))
        '
        'DS_F1_Capteur
        '
        Me.DS_F1_Capteur.DataSetName = "Dataset3"
        Me.DS_F1_Capteur.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DS_F1_Capteur.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CarteBindingSource
        '
        Me.CarteBindingSource.DataMember = "CarteTable"
        Me.CarteBindingSource.DataSource = Me.DS_F1
        '
        'DS_F1
        '
        Me.DS_F1.DataSetName = "Dataset1"
        Me.DS_F1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DS_F1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSet41
        '
        Me.DataSet41.DataSetName = "DataSet4"
        Me.DataSet41.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.ToolStripTextBox1)
        Me.Controls.Add(Me.VoiesCapteur)
        Me.Controls.Add(Me.Rafr_Capteurs_Connectes)
        Me.Controls.Add(Me.AjouterIJ)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Ajouter_Capteur)
        Me.Controls.Add(Me.Deplacer_Monter)
        Me.Controls.Add(Me.Deplacer_Descendre)
        Me.Controls.Add(Me.Supprimer_Capteur)
        Me.Controls.Add(Me.ButtonOpenSelectDialog)
        Me.Controls.Add(Me.NumeroCarte_VoiesCapteur)
        Me.Controls.Add(Me.Navigateur)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Tp_reseau)
        Me.Controls.Add(Me.Maintenance)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        CType(Me.FichierDialog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DV_Config_Titre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DV_Config_Courbes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DV_Carte_Liste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DV_Capteur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_F1_Capteur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_F1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
