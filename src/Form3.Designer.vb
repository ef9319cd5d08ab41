<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
    'Elle peut être modifiée en utilisant le Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Fermer = New System.Windows.Forms.Button()
        Me.Stop_Défilement = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Dataset3 = New Acquisition.Dataset3()
        Me.LadateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValeurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dataset3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Fermer
        '
        resources.ApplyResources(Me.Fermer, "Fermer")
        Me.Fermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Fermer.Name = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'Stop_Défilement
        '
        resources.ApplyResources(Me.Stop_Défilement, "Stop_Défilement")
        Me.Stop_Défilement.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Stop_Défilement.Name = "Stop_Défilement"
        Me.Stop_Défilement.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LadateDataGridViewTextBoxColumn, Me.VoieDataGridViewTextBoxColumn, Me.LibelleDataGridViewTextBoxColumn, Me.ValeurDataGridViewTextBoxColumn})
        Me.DataGridView2.DataMember = "Log"
        Me.DataGridView2.DataSource = Me.Dataset3
        Me.DataGridView2.Name = "DataGridView2"
        '
        'Dataset3
        '
        Me.Dataset3.DataSetName = "Dataset3"
        Me.Dataset3.Locale = New System.Globalization.CultureInfo("fr-FR")
        Me.Dataset3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LadateDataGridViewTextBoxColumn
        '
        Me.LadateDataGridViewTextBoxColumn.DataPropertyName = "Ladate"
        resources.ApplyResources(Me.LadateDataGridViewTextBoxColumn, "LadateDataGridViewTextBoxColumn")
        Me.LadateDataGridViewTextBoxColumn.Name = "LadateDataGridViewTextBoxColumn"
        '
        'VoieDataGridViewTextBoxColumn
        '
        Me.VoieDataGridViewTextBoxColumn.DataPropertyName = "Voie"
        resources.ApplyResources(Me.VoieDataGridViewTextBoxColumn, "VoieDataGridViewTextBoxColumn")
        Me.VoieDataGridViewTextBoxColumn.Name = "VoieDataGridViewTextBoxColumn"
        '
        'LibelleDataGridViewTextBoxColumn
        '
        Me.LibelleDataGridViewTextBoxColumn.DataPropertyName = "Libelle"
        resources.ApplyResources(Me.LibelleDataGridViewTextBoxColumn, "LibelleDataGridViewTextBoxColumn")
        Me.LibelleDataGridViewTextBoxColumn.Name = "LibelleDataGridViewTextBoxColumn"
        '
        'ValeurDataGridViewTextBoxColumn
        '
        Me.ValeurDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ValeurDataGridViewTextBoxColumn.DataPropertyName = "Valeur"
        resources.ApplyResources(Me.ValeurDataGridViewTextBoxColumn, "ValeurDataGridViewTextBoxColumn")
        Me.ValeurDataGridViewTextBoxColumn.Name = "ValeurDataGridViewTextBoxColumn"
        '
        'EvenementPCRFilm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Fermer
        Me.Controls.Add(Me.Stop_Défilement)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Fermer)
        Me.MaximizeBox = False
        Me.Name = "EvenementPCRFilm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dataset3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Fermer As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Stop_Défilement As System.Windows.Forms.Button
    Friend WithEvents Dataset3 As Acquisition.Dataset3
    Friend WithEvents LadateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValeurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
