<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bouton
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
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.libelle = New System.Windows.Forms.Label()
        Me.Lib_Text = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.T2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.T3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pos_Y = New System.Windows.Forms.Label()
        Me.Pos_X = New System.Windows.Forms.Label()
        Me.Sortie = New System.Windows.Forms.CheckBox()
        Me.Impulsion = New System.Windows.Forms.CheckBox()
        Me.Duree_Impulsion_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Duree_text = New System.Windows.Forms.Label()
        Me.Duree_Impulsion = New System.Windows.Forms.Label()
        Me.Duree_Impulsion_set = New System.Windows.Forms.NumericUpDown()
        Me.Nom_Objet = New System.Windows.Forms.Label()
        Me.Sortie_Pos_X = New System.Windows.Forms.Label()
        Me.Sortie_Pos_Y = New System.Windows.Forms.Label()
        Me.DataSet4 = New Acquisition.DataSet4()
        Me.TempoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Duree_Impulsion_set, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(160, 315)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -14
        Me.LineShape2.X2 = 195
        Me.LineShape2.Y1 = 58
        Me.LineShape2.Y2 = 58
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -1
        Me.LineShape1.X2 = 186
        Me.LineShape1.Y1 = 33
        Me.LineShape1.Y2 = 33
        '
        'libelle
        '
        Me.libelle.Location = New System.Drawing.Point(-1, 70)
        Me.libelle.Name = "libelle"
        Me.libelle.Size = New System.Drawing.Size(59, 13)
        Me.libelle.TabIndex = 3
        Me.libelle.Text = "libelle"
        Me.libelle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lib_Text
        '
        Me.Lib_Text.Location = New System.Drawing.Point(58, 67)
        Me.Lib_Text.Name = "Lib_Text"
        Me.Lib_Text.Size = New System.Drawing.Size(95, 20)
        Me.Lib_Text.TabIndex = 4
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.T2ToolStripMenuItem, Me.ToolStripSeparator1, Me.T3ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(123, 76)
        Me.ContextMenuStrip1.TabStop = True
        Me.ContextMenuStrip1.Text = "ContextMenuStrip1"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.TestToolStripMenuItem.Text = "Paramétrage"
        '
        'T2ToolStripMenuItem
        '
        Me.T2ToolStripMenuItem.Name = "T2ToolStripMenuItem"
        Me.T2ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.T2ToolStripMenuItem.Text = "Light off"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(119, 6)
        '
        'T3ToolStripMenuItem
        '
        Me.T3ToolStripMenuItem.Name = "T3ToolStripMenuItem"
        Me.T3ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.T3ToolStripMenuItem.Text = "Supprimer"
        '
        'Pos_Y
        '
        Me.Pos_Y.AutoSize = True
        Me.Pos_Y.Location = New System.Drawing.Point(110, 293)
        Me.Pos_Y.Name = "Pos_Y"
        Me.Pos_Y.Size = New System.Drawing.Size(38, 13)
        Me.Pos_Y.TabIndex = 323
        Me.Pos_Y.Text = "Pos_Y"
        '
        'Pos_X
        '
        Me.Pos_X.AutoSize = True
        Me.Pos_X.Location = New System.Drawing.Point(110, 278)
        Me.Pos_X.Name = "Pos_X"
        Me.Pos_X.Size = New System.Drawing.Size(38, 13)
        Me.Pos_X.TabIndex = 322
        Me.Pos_X.Text = "Pos_X"
        '
        'Sortie
        '
        Me.Sortie.AutoSize = True
        Me.Sortie.Enabled = False
        Me.Sortie.Location = New System.Drawing.Point(8, 225)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(53, 17)
        Me.Sortie.TabIndex = 324
        Me.Sortie.Text = "Sortie"
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'Impulsion
        '
        Me.Impulsion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Impulsion.AutoSize = True
        Me.Impulsion.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Impulsion.Location = New System.Drawing.Point(28, 93)
        Me.Impulsion.Name = "Impulsion"
        Me.Impulsion.Size = New System.Drawing.Size(76, 17)
        Me.Impulsion.TabIndex = 326
        Me.Impulsion.Text = "Impulsion"
        Me.Impulsion.UseVisualStyleBackColor = True
        '
        'Duree_Impulsion_Timer
        '
        '
        'Duree_text
        '
        Me.Duree_text.Location = New System.Drawing.Point(3, 118)
        Me.Duree_text.Name = "Duree_text"
        Me.Duree_text.Size = New System.Drawing.Size(84, 13)
        Me.Duree_text.TabIndex = 328
        Me.Duree_text.Text = "durée en mS"
        Me.Duree_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Duree_text.Visible = False
        '
        'Duree_Impulsion
        '
        Me.Duree_Impulsion.AutoSize = True
        Me.Duree_Impulsion.Location = New System.Drawing.Point(5, 245)
        Me.Duree_Impulsion.Name = "Duree_Impulsion"
        Me.Duree_Impulsion.Size = New System.Drawing.Size(86, 13)
        Me.Duree_Impulsion.TabIndex = 329
        Me.Duree_Impulsion.Text = "Duree_Impulsion"
        '
        'Duree_Impulsion_set
        '
        Me.Duree_Impulsion_set.Location = New System.Drawing.Point(89, 116)
        Me.Duree_Impulsion_set.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Duree_Impulsion_set.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Duree_Impulsion_set.Name = "Duree_Impulsion_set"
        Me.Duree_Impulsion_set.Size = New System.Drawing.Size(50, 20)
        Me.Duree_Impulsion_set.TabIndex = 331
        Me.Duree_Impulsion_set.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Duree_Impulsion_set.Visible = False
        '
        'Nom_Objet
        '
        Me.Nom_Objet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom_Objet.Location = New System.Drawing.Point(-1, 35)
        Me.Nom_Objet.Name = "Nom_Objet"
        Me.Nom_Objet.Size = New System.Drawing.Size(161, 22)
        Me.Nom_Objet.TabIndex = 332
        Me.Nom_Objet.Text = "AC654T"
        Me.Nom_Objet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sortie_Pos_X
        '
        Me.Sortie_Pos_X.AutoSize = True
        Me.Sortie_Pos_X.Location = New System.Drawing.Point(5, 278)
        Me.Sortie_Pos_X.Name = "Sortie_Pos_X"
        Me.Sortie_Pos_X.Size = New System.Drawing.Size(71, 13)
        Me.Sortie_Pos_X.TabIndex = 333
        Me.Sortie_Pos_X.Text = "Sortie_Pos_X"
        '
        'Sortie_Pos_Y
        '
        Me.Sortie_Pos_Y.AutoSize = True
        Me.Sortie_Pos_Y.Location = New System.Drawing.Point(5, 293)
        Me.Sortie_Pos_Y.Name = "Sortie_Pos_Y"
        Me.Sortie_Pos_Y.Size = New System.Drawing.Size(71, 13)
        Me.Sortie_Pos_Y.TabIndex = 334
        Me.Sortie_Pos_Y.Text = "Sortie_Pos_Y"
        '
        'DataSet4
        '
        Me.DataSet4.DataSetName = "DataSet4"
        Me.DataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TempoBindingSource
        '
        Me.TempoBindingSource.DataMember = "Tempo"
        Me.TempoBindingSource.DataSource = Me.DataSet4
        '
        'Bouton
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(160, 315)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Sortie_Pos_Y)
        Me.Controls.Add(Me.Sortie_Pos_X)
        Me.Controls.Add(Me.Nom_Objet)
        Me.Controls.Add(Me.Duree_Impulsion_set)
        Me.Controls.Add(Me.Duree_Impulsion)
        Me.Controls.Add(Me.Duree_text)
        Me.Controls.Add(Me.Impulsion)
        Me.Controls.Add(Me.Sortie)
        Me.Controls.Add(Me.Pos_Y)
        Me.Controls.Add(Me.Pos_X)
        Me.Controls.Add(Me.Lib_Text)
        Me.Controls.Add(Me.libelle)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Bouton"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Bouton"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Duree_Impulsion_set, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents libelle As System.Windows.Forms.Label
    Friend WithEvents Lib_Text As System.Windows.Forms.TextBox
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents T2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataSet4 As Acquisition.DataSet4
    Friend WithEvents TempoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pos_Y As System.Windows.Forms.Label
    Friend WithEvents Pos_X As System.Windows.Forms.Label
    Friend WithEvents Sortie As System.Windows.Forms.CheckBox
    Friend WithEvents Impulsion As System.Windows.Forms.CheckBox
    Friend WithEvents Duree_Impulsion_Timer As System.Windows.Forms.Timer
    Friend WithEvents Duree_text As System.Windows.Forms.Label
    Friend WithEvents Duree_Impulsion As System.Windows.Forms.Label
    Friend WithEvents Duree_Impulsion_set As System.Windows.Forms.NumericUpDown
    Friend WithEvents Nom_Objet As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Sortie_Pos_Y As System.Windows.Forms.Label
    Public WithEvents Sortie_Pos_X As System.Windows.Forms.Label
End Class
