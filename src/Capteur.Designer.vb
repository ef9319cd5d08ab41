<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Capteur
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
        Me.Grille = New System.Windows.Forms.DataGridView()
        Me.Enregistrer = New System.Windows.Forms.Button()
        Me.Fermer = New System.Windows.Forms.Button()
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grille
        '
        Me.Grille.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grille.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grille.Location = New System.Drawing.Point(12, 12)
        Me.Grille.Name = "Grille"
        Me.Grille.Size = New System.Drawing.Size(660, 300)
        Me.Grille.TabIndex = 0
        '
        'Enregistrer
        '
        Me.Enregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Enregistrer.Location = New System.Drawing.Point(506, 322)
        Me.Enregistrer.Name = "Enregistrer"
        Me.Enregistrer.Size = New System.Drawing.Size(80, 26)
        Me.Enregistrer.TabIndex = 1
        Me.Enregistrer.Text = "Enregistrer"
        Me.Enregistrer.UseVisualStyleBackColor = True
        '
        'Fermer
        '
        Me.Fermer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Fermer.Location = New System.Drawing.Point(592, 322)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(80, 26)
        Me.Fermer.TabIndex = 2
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'Capteur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 360)
        Me.Controls.Add(Me.Fermer)
        Me.Controls.Add(Me.Enregistrer)
        Me.Controls.Add(Me.Grille)
        Me.Name = "Capteur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Caractéristiques des capteurs"
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Grille As System.Windows.Forms.DataGridView
    Friend WithEvents Enregistrer As System.Windows.Forms.Button
    Friend WithEvents Fermer As System.Windows.Forms.Button
End Class
