Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GérerLaListeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConcaténationDeXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConversionDeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationGénéraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VoirUnLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DS_F1 As Acquisition.Dataset1
    Public WithEvents DV_Carte_Liste As System.Data.DataView
    Public WithEvents CarteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VersionIllimitéeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterLesLogsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cnx_Locale As System.Windows.Forms.Button
    Friend WithEvents au_top As System.Windows.Forms.Button
    Friend WithEvents Config_Capteur As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DV_Capteur As System.Data.DataView
    Friend WithEvents VersionPhidgetToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Langue_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Francais_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Anglais_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mat_change As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Espagnol_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents test As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents AutomateToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DS_Tableau_F1 As Acquisition.DataSet4
    Friend WithEvents maj As System.Windows.Forms.Button
    Friend WithEvents Timer_close As System.Windows.Forms.Timer
    Friend WithEvents charge_en_cours As System.Windows.Forms.Label
    Friend WithEvents ImporterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
