<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Auto_Config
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

    'Requise par le concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Quitter = New System.Windows.Forms.Button()
        Me.Enregistrer = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.interface2 = New System.Windows.Forms.ComboBox()
        Me.interface1 = New System.Windows.Forms.ComboBox()
        Me.Inp1_LV = New System.Windows.Forms.ComboBox()
        Me.Inp1_LI = New System.Windows.Forms.ComboBox()
        Me.Lib1 = New System.Windows.Forms.Label()
        Me.valeur1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.interface3 = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutomateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomParametreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibParametreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumInterfaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New Acquisition.DataSet2()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(13, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 258
        Me.Label3.Text = "Interface 3 :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 257
        Me.Label5.Text = "Interface 2 :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(13, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 256
        Me.Label4.Text = "Interface 1 :"
        '
        'Quitter
        '
        Me.Quitter.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Quitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Quitter.Location = New System.Drawing.Point(102, 123)
        Me.Quitter.Name = "Quitter"
        Me.Quitter.Size = New System.Drawing.Size(75, 23)
        Me.Quitter.TabIndex = 261
        Me.Quitter.Text = "Quitter"
        '
        'Enregistrer
        '
        Me.Enregistrer.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Enregistrer.Enabled = False
        Me.Enregistrer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Enregistrer.Location = New System.Drawing.Point(16, 123)
        Me.Enregistrer.Name = "Enregistrer"
        Me.Enregistrer.Size = New System.Drawing.Size(80, 23)
        Me.Enregistrer.TabIndex = 260
        Me.Enregistrer.Text = "Appliquer"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(348, 15)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(92, 21)
        Me.ComboBox1.TabIndex = 264
        Me.ComboBox1.Visible = False
        '
        'interface2
        '
        Me.interface2.FormattingEnabled = True
        Me.interface2.Location = New System.Drawing.Point(83, 47)
        Me.interface2.Name = "interface2"
        Me.interface2.Size = New System.Drawing.Size(79, 21)
        Me.interface2.TabIndex = 263
        '
        'interface1
        '
        Me.interface1.FormattingEnabled = True
        Me.interface1.Location = New System.Drawing.Point(82, 20)
        Me.interface1.Name = "interface1"
        Me.interface1.Size = New System.Drawing.Size(79, 21)
        Me.interface1.TabIndex = 262
        '
        'Inp1_LV
        '
        Me.Inp1_LV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Inp1_LV.FormattingEnabled = True
        Me.Inp1_LV.Location = New System.Drawing.Point(170, 191)
        Me.Inp1_LV.Name = "Inp1_LV"
        Me.Inp1_LV.Size = New System.Drawing.Size(60, 21)
        Me.Inp1_LV.TabIndex = 269
        Me.Inp1_LV.Visible = False
        '
        'Inp1_LI
        '
        Me.Inp1_LI.FormattingEnabled = True
        Me.Inp1_LI.Location = New System.Drawing.Point(62, 191)
        Me.Inp1_LI.Name = "Inp1_LI"
        Me.Inp1_LI.Size = New System.Drawing.Size(83, 21)
        Me.Inp1_LI.TabIndex = 268
        Me.Inp1_LI.Visible = False
        '
        'Lib1
        '
        Me.Lib1.AutoSize = True
        Me.Lib1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lib1.Location = New System.Drawing.Point(10, 194)
        Me.Lib1.Name = "Lib1"
        Me.Lib1.Size = New System.Drawing.Size(46, 13)
        Me.Lib1.TabIndex = 267
        Me.Lib1.Text = "Lib Inp1"
        Me.Lib1.Visible = False
        '
        'valeur1
        '
        Me.valeur1.AutoSize = True
        Me.valeur1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.valeur1.Location = New System.Drawing.Point(252, 194)
        Me.valeur1.Name = "valeur1"
        Me.valeur1.Size = New System.Drawing.Size(42, 13)
        Me.valeur1.TabIndex = 266
        Me.valeur1.Text = "valeur1"
        Me.valeur1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(307, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 265
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'interface3
        '
        Me.interface3.FormattingEnabled = True
        Me.interface3.Location = New System.Drawing.Point(83, 74)
        Me.interface3.Name = "interface3"
        Me.interface3.Size = New System.Drawing.Size(79, 21)
        Me.interface3.TabIndex = 270
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.IdAutomateDataGridViewTextBoxColumn, Me.NomParametreDataGridViewTextBoxColumn, Me.LibParametreDataGridViewTextBoxColumn, Me.NumInterfaceDataGridViewTextBoxColumn, Me.TypeDataDataGridViewTextBoxColumn, Me.ValNumDataGridViewTextBoxColumn, Me.ValTextDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "Automate"
        Me.DataGridView1.DataSource = Me.DataSet2BindingSource
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.Location = New System.Drawing.Point(6, 242)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(847, 134)
        Me.DataGridView1.TabIndex = 271
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "NomParametre"
        Me.Column1.HeaderText = "Etat acquisition"
        Me.Column1.Name = "Column1"
        '
        'IdAutomateDataGridViewTextBoxColumn
        '
        Me.IdAutomateDataGridViewTextBoxColumn.DataPropertyName = "IdAutomate"
        Me.IdAutomateDataGridViewTextBoxColumn.HeaderText = "IdAutomate"
        Me.IdAutomateDataGridViewTextBoxColumn.Name = "IdAutomateDataGridViewTextBoxColumn"
        '
        'NomParametreDataGridViewTextBoxColumn
        '
        Me.NomParametreDataGridViewTextBoxColumn.DataPropertyName = "NomParametre"
        Me.NomParametreDataGridViewTextBoxColumn.HeaderText = "NomParametre"
        Me.NomParametreDataGridViewTextBoxColumn.Name = "NomParametreDataGridViewTextBoxColumn"
        '
        'LibParametreDataGridViewTextBoxColumn
        '
        Me.LibParametreDataGridViewTextBoxColumn.DataPropertyName = "LibParametre"
        Me.LibParametreDataGridViewTextBoxColumn.HeaderText = "LibParametre"
        Me.LibParametreDataGridViewTextBoxColumn.Name = "LibParametreDataGridViewTextBoxColumn"
        '
        'NumInterfaceDataGridViewTextBoxColumn
        '
        Me.NumInterfaceDataGridViewTextBoxColumn.DataPropertyName = "NumInterface"
        Me.NumInterfaceDataGridViewTextBoxColumn.HeaderText = "NumInterface"
        Me.NumInterfaceDataGridViewTextBoxColumn.Name = "NumInterfaceDataGridViewTextBoxColumn"
        '
        'TypeDataDataGridViewTextBoxColumn
        '
        Me.TypeDataDataGridViewTextBoxColumn.DataPropertyName = "TypeData"
        Me.TypeDataDataGridViewTextBoxColumn.HeaderText = "TypeData"
        Me.TypeDataDataGridViewTextBoxColumn.Name = "TypeDataDataGridViewTextBoxColumn"
        '
        'ValNumDataGridViewTextBoxColumn
        '
        Me.ValNumDataGridViewTextBoxColumn.DataPropertyName = "ValNum"
        Me.ValNumDataGridViewTextBoxColumn.HeaderText = "ValNum"
        Me.ValNumDataGridViewTextBoxColumn.Name = "ValNumDataGridViewTextBoxColumn"
        '
        'ValTextDataGridViewTextBoxColumn
        '
        Me.ValTextDataGridViewTextBoxColumn.DataPropertyName = "ValText"
        Me.ValTextDataGridViewTextBoxColumn.HeaderText = "ValText"
        Me.ValTextDataGridViewTextBoxColumn.Name = "ValTextDataGridViewTextBoxColumn"
        '
        'DataSet2BindingSource
        '
        Me.DataSet2BindingSource.DataSource = Me.DataSet2
        Me.DataSet2BindingSource.Position = 0
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Auto_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 399)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.interface3)
        Me.Controls.Add(Me.Inp1_LV)
        Me.Controls.Add(Me.Inp1_LI)
        Me.Controls.Add(Me.Lib1)
        Me.Controls.Add(Me.valeur1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.interface2)
        Me.Controls.Add(Me.interface1)
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.Enregistrer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Name = "Auto_Config"
        Me.Text = "Auto_Config"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Quitter As System.Windows.Forms.Button
    Friend WithEvents Enregistrer As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents interface2 As System.Windows.Forms.ComboBox
    Friend WithEvents interface1 As System.Windows.Forms.ComboBox
    Friend WithEvents Inp1_LV As System.Windows.Forms.ComboBox
    Friend WithEvents Inp1_LI As System.Windows.Forms.ComboBox
    Friend WithEvents Lib1 As System.Windows.Forms.Label
    Friend WithEvents valeur1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents interface3 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2 As Acquisition.DataSet2
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdAutomateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomParametreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibParametreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumInterfaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValTextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
