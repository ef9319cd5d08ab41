<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.Liste = New System.Windows.Forms.ListView()
        Me.ColonneFenetre = New System.Windows.Forms.ColumnHeader()
        Me.ColonneCarte = New System.Windows.Forms.ColumnHeader()
        Me.ColonneType = New System.Windows.Forms.ColumnHeader()
        Me.ColonneEtat = New System.Windows.Forms.ColumnHeader()
        Me.Actualiser_bouton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Liste
        '
        Me.Liste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColonneFenetre, Me.ColonneCarte, Me.ColonneType, Me.ColonneEtat})
        Me.Liste.FullRowSelect = True
        Me.Liste.Location = New System.Drawing.Point(12, 12)
        Me.Liste.Name = "Liste"
        Me.Liste.Size = New System.Drawing.Size(520, 220)
        Me.Liste.TabIndex = 0
        Me.Liste.UseCompatibleStateImageBehavior = False
        Me.Liste.View = System.Windows.Forms.View.Details
        '
        'ColonneFenetre
        '
        Me.ColonneFenetre.Text = "Fenêtre"
        Me.ColonneFenetre.Width = 140
        '
        'ColonneCarte
        '
        Me.ColonneCarte.Text = "Carte"
        Me.ColonneCarte.Width = 90
        '
        'ColonneType
        '
        Me.ColonneType.Text = "Type"
        Me.ColonneType.Width = 140
        '
        'ColonneEtat
        '
        Me.ColonneEtat.Text = "Etat"
        Me.ColonneEtat.Width = 140
        '
        'Actualiser_bouton
        '
        Me.Actualiser_bouton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Actualiser_bouton.Location = New System.Drawing.Point(442, 240)
        Me.Actualiser_bouton.Name = "Actualiser_bouton"
        Me.Actualiser_bouton.Size = New System.Drawing.Size(90, 26)
        Me.Actualiser_bouton.TabIndex = 1
        Me.Actualiser_bouton.Text = "Actualiser"
        Me.Actualiser_bouton.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 276)
        Me.Controls.Add(Me.Actualiser_bouton)
        Me.Controls.Add(Me.Liste)
        Me.Name = "Form4"
        Me.Text = "Modules"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Liste As System.Windows.Forms.ListView
    Friend WithEvents ColonneFenetre As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColonneCarte As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColonneType As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColonneEtat As System.Windows.Forms.ColumnHeader
    Friend WithEvents Actualiser_bouton As System.Windows.Forms.Button
End Class
