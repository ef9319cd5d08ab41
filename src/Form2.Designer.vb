Partial Class Form2
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Nom_conf = New System.Windows.Forms.Label()
        Me.Enregistrer = New System.Windows.Forms.Button()
        Me.Quitter = New System.Windows.Forms.Button()
        Me.Type_voie = New System.Windows.Forms.Label()
        Me.Val_B = New System.Windows.Forms.Label()
        Me.Libelle = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.decalage = New System.Windows.Forms.Label()
        Me.CheckBox_log = New System.Windows.Forms.CheckBox()
        Me.Combo_Num_voie = New System.Windows.Forms.ComboBox()
        Me.Activée = New System.Windows.Forms.Label()
        Me.CheckBox_Actif = New System.Windows.Forms.CheckBox()
        Me.Valeur_Brute = New System.Windows.Forms.Label()
        Me.Valeur_calculée = New System.Windows.Forms.Label()
        Me.Val_C = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Sensibilite = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Combo_type_voie = New System.Windows.Forms.ComboBox()
        Me.Combo_capteur = New System.Windows.Forms.ComboBox()
        Me.Etat_repos = New System.Windows.Forms.Label()
        Me.Combo_nonf = New System.Windows.Forms.ComboBox()
        Me.Diviseur = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.nonf_texte = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Nom_conf
        '
        resources.ApplyResources(Me.Nom_conf, "Nom_conf")
        Me.Nom_conf.Name = "Nom_conf"
        '
        'Enregistrer
        '
        resources.ApplyResources(Me.Enregistrer, "Enregistrer")
        Me.Enregistrer.Name = "Enregistrer"
        '
        'Quitter
        '
        resources.ApplyResources(Me.Quitter, "Quitter")
        Me.Quitter.Name = "Quitter"
        '
        'Type_voie
        '
        resources.ApplyResources(Me.Type_voie, "Type_voie")
        Me.Type_voie.BackColor = System.Drawing.Color.Aquamarine
        Me.Type_voie.Name = "Type_voie"
        '
        'Val_B
        '
        resources.ApplyResources(Me.Val_B, "Val_B")
        Me.Val_B.Name = "Val_B"
        '
        'Libelle
        '
        resources.ApplyResources(Me.Libelle, "Libelle")
        Me.Libelle.Name = "Libelle"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'decalage
        '
        resources.ApplyResources(Me.decalage, "decalage")
        Me.decalage.Name = "decalage"
        '
        'CheckBox_log
        '
        resources.ApplyResources(Me.CheckBox_log, "CheckBox_log")
        Me.CheckBox_log.Name = "CheckBox_log"
        '
        'Combo_Num_voie
        '
        Me.Combo_Num_voie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Combo_Num_voie, "Combo_Num_voie")
        Me.Combo_Num_voie.Name = "Combo_Num_voie"
        '
        'Activée
        '
        resources.ApplyResources(Me.Activée, "Activée")
        Me.Activée.Name = "Activée"
        '
        'CheckBox_Actif
        '
        resources.ApplyResources(Me.CheckBox_Actif, "CheckBox_Actif")
        Me.CheckBox_Actif.Name = "CheckBox_Actif"
        '
        'Valeur_Brute
        '
        resources.ApplyResources(Me.Valeur_Brute, "Valeur_Brute")
        Me.Valeur_Brute.Name = "Valeur_Brute"
        '
        'Valeur_calculée
        '
        resources.ApplyResources(Me.Valeur_calculée, "Valeur_calculée")
        Me.Valeur_calculée.Name = "Valeur_calculée"
        '
        'Val_C
        '
        resources.ApplyResources(Me.Val_C, "Val_C")
        Me.Val_C.Name = "Val_C"
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Sensibilite
        '
        resources.ApplyResources(Me.Sensibilite, "Sensibilite")
        Me.Sensibilite.Name = "Sensibilite"
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'Combo_type_voie
        '
        Me.Combo_type_voie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Combo_type_voie, "Combo_type_voie")
        Me.Combo_type_voie.Name = "Combo_type_voie"
        '
        'Combo_capteur
        '
        Me.Combo_capteur.DropDownWidth = 150
        resources.ApplyResources(Me.Combo_capteur, "Combo_capteur")
        Me.Combo_capteur.Name = "Combo_capteur"
        '
        'Etat_repos
        '
        resources.ApplyResources(Me.Etat_repos, "Etat_repos")
        Me.Etat_repos.Name = "Etat_repos"
        '
        'Combo_nonf
        '
        Me.Combo_nonf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Combo_nonf, "Combo_nonf")
        Me.Combo_nonf.Items.AddRange(New Object() {resources.GetString("Combo_nonf.Items"), resources.GetString("Combo_nonf.Items1")})
        Me.Combo_nonf.Name = "Combo_nonf"
        '
        'Diviseur
        '
        resources.ApplyResources(Me.Diviseur, "Diviseur")
        Me.Diviseur.Name = "Diviseur"
        '
        'NumericUpDown3
        '
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.CausesValidation = False
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {33000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'nonf_texte
        '
        resources.ApplyResources(Me.nonf_texte, "nonf_texte")
        Me.nonf_texte.Name = "nonf_texte"
        '
        'Form2
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.nonf_texte)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Diviseur)
        Me.Controls.Add(Me.Combo_nonf)
        Me.Controls.Add(Me.Etat_repos)
        Me.Controls.Add(Me.Combo_capteur)
        Me.Controls.Add(Me.Combo_type_voie)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Sensibilite)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Val_C)
        Me.Controls.Add(Me.Valeur_calculée)
        Me.Controls.Add(Me.Valeur_Brute)
        Me.Controls.Add(Me.CheckBox_Actif)
        Me.Controls.Add(Me.Activée)
        Me.Controls.Add(Me.Combo_Num_voie)
        Me.Controls.Add(Me.CheckBox_log)
        Me.Controls.Add(Me.decalage)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Libelle)
        Me.Controls.Add(Me.Val_B)
        Me.Controls.Add(Me.Type_voie)
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.Enregistrer)
        Me.Controls.Add(Me.Nom_conf)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Enregistrer As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents decalage As System.Windows.Forms.Label
    Friend WithEvents Combo_Num_voie As System.Windows.Forms.ComboBox
    Friend WithEvents Activée As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Actif As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_log As System.Windows.Forms.CheckBox
    Friend WithEvents Nom_conf As System.Windows.Forms.Label
    Friend WithEvents Type_voie As System.Windows.Forms.Label
    Friend WithEvents Quitter As System.Windows.Forms.Button
    Friend WithEvents Libelle As System.Windows.Forms.TextBox
    Friend WithEvents Valeur_Brute As System.Windows.Forms.Label
    Friend WithEvents Valeur_calculée As System.Windows.Forms.Label
    Friend WithEvents Val_B As System.Windows.Forms.Label
    Friend WithEvents Val_C As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Sensibilite As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Etat_repos As System.Windows.Forms.Label
    Friend WithEvents Combo_nonf As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_type_voie As System.Windows.Forms.ComboBox
    Friend WithEvents Diviseur As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nonf_texte As System.Windows.Forms.Label
    Friend WithEvents Combo_capteur As System.Windows.Forms.ComboBox
End Class
