Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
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
    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Ecran_demarrage As System.Windows.Forms.TableLayoutPanel
    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents SVersion As System.Windows.Forms.Label
    Friend WithEvents chargement As System.Windows.Forms.Label

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.Ecran_demarrage = New System.Windows.Forms.TableLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ApplicationTitle = New System.Windows.Forms.Label
        Me.logo = New System.Windows.Forms.Label
        Me.Copyright = New System.Windows.Forms.Label
        Me.chargement = New System.Windows.Forms.Label
        Me.SVersion = New System.Windows.Forms.Label
        Me.Ecran_demarrage.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ecran_demarrage
        '
        Me.Ecran_demarrage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ecran_demarrage.ColumnCount = 2
        Me.Ecran_demarrage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.Ecran_demarrage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 322.0!))
        Me.Ecran_demarrage.Controls.Add(Me.Label2, 0, 1)
        Me.Ecran_demarrage.Controls.Add(Me.logo, 0, 0)
        Me.Ecran_demarrage.Controls.Add(Me.SVersion, 0, 2)
        Me.Ecran_demarrage.Controls.Add(Me.chargement, 1, 1)
        Me.Ecran_demarrage.Controls.Add(Me.Copyright, 1, 2)
        Me.Ecran_demarrage.Controls.Add(Me.ApplicationTitle, 1, 0)
        Me.Ecran_demarrage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ecran_demarrage.Location = New System.Drawing.Point(0, 0)
        Me.Ecran_demarrage.Name = "Ecran_demarrage"
        Me.Ecran_demarrage.RowCount = 3
        Me.Ecran_demarrage.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.Ecran_demarrage.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.Ecran_demarrage.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Ecran_demarrage.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.Ecran_demarrage.Size = New System.Drawing.Size(502, 322)
        Me.Ecran_demarrage.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Image = My.Resources.Resources.PCRign7
        Me.Label2.Location = New System.Drawing.Point(3, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 37)
        Me.Label2.TabIndex = 6
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitle.Location = New System.Drawing.Point(236, 48)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(209, 60)
        Me.ApplicationTitle.TabIndex = 0
        Me.ApplicationTitle.Text = "PCR Automation"
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'logo
        '
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(3, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(174, 157)
        Me.logo.TabIndex = 2
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.Location = New System.Drawing.Point(254, 240)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(174, 40)
        Me.Copyright.TabIndex = 2
        Me.Copyright.Text = "A. Martin, B. Durand, C. Petit, D. Moreau"
        Me.Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chargement
        '
        Me.chargement.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chargement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chargement.Location = New System.Drawing.Point(203, 159)
        Me.chargement.Name = "chargement"
        Me.chargement.Size = New System.Drawing.Size(275, 37)
        Me.chargement.TabIndex = 5
        Me.chargement.Text = "Chargement des données, veuillez patienter"
        Me.chargement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SVersion
        '
        Me.SVersion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SVersion.BackColor = System.Drawing.Color.Transparent
        Me.SVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVersion.Location = New System.Drawing.Point(10, 244)
        Me.SVersion.Name = "SVersion"
        Me.SVersion.Size = New System.Drawing.Size(160, 33)
        Me.SVersion.TabIndex = 4
        Me.SVersion.Text = "Version {0}.{1}.{2}.{3}"
        Me.SVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ecran_demarrage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Ecran_demarrage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
