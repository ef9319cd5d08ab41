<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Connexion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Connexion))
        Me.Port = New System.Windows.Forms.TextBox()
        Me.Carte = New System.Windows.Forms.TextBox()
        Me.Ok = New System.Windows.Forms.Button()
        Me.Annuler = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.mdp = New System.Windows.Forms.TextBox()
        Me.IP = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Port
        '
        resources.ApplyResources(Me.Port, "Port")
        Me.Port.Name = "Port"
        '
        'Carte
        '
        resources.ApplyResources(Me.Carte, "Carte")
        Me.Carte.Name = "Carte"
        '
        'Ok
        '
        resources.ApplyResources(Me.Ok, "Ok")
        Me.Ok.Name = "Ok"
        Me.Ok.UseVisualStyleBackColor = True
        '
        'Annuler
        '
        resources.ApplyResources(Me.Annuler, "Annuler")
        Me.Annuler.Name = "Annuler"
        Me.Annuler.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'mdp
        '
        resources.ApplyResources(Me.mdp, "mdp")
        Me.mdp.Name = "mdp"
        '
        'IP
        '
        resources.ApplyResources(Me.IP, "IP")
        Me.IP.Name = "IP"
        '
        'Connexion
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.IP)
        Me.Controls.Add(Me.mdp)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Annuler)
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.Carte)
        Me.Controls.Add(Me.Port)
        Me.Name = "Connexion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents Annuler As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents IP As System.Windows.Forms.TextBox
    Public WithEvents Port As System.Windows.Forms.TextBox
    Public WithEvents Carte As System.Windows.Forms.TextBox
    Public WithEvents mdp As System.Windows.Forms.TextBox
End Class
