''' <summary>
''' Les caractéristiques des capteurs : la table Capteur de la configuration. En mode "Sous login",
''' où la laisse la vérification de sécurité, la table se consulte sans pouvoir être modifiée.
''' </summary>
Public Class Capteur

    Public Sous_login As Boolean = False

    Private Sub Capteur_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            Grille.DataSource = My.Forms.Form1.DS_F1.Capteur
            Grille.ReadOnly = Sous_login
            Enregistrer.Enabled = Not Sous_login
        End If
    End Sub

    Private Sub Enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer.Click
        My.Forms.Form1.DS_F1.AcceptChanges()
        My.Forms.Form1.DS_F1.WriteXml(My.Forms.Form1.XML_file_path_Loc)
    End Sub

    Private Sub Fermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer.Click
        Close()
    End Sub

End Class
