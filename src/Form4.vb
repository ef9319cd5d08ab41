''' <summary>
''' La vue des modules : une ligne par fenêtre de carte ouverte, avec sa carte, son type et son
''' état.
''' </summary>
Public Class Form4

    Private Sub Form4_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Actualiser()
    End Sub

    Private Sub Actualiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_bouton.Click
        Actualiser()
    End Sub

    Private Sub Actualiser()
        Liste.Items.Clear()
        For Each f As Interface1 In My.Forms.Form1.LesFenetres.Values
            Liste.Items.Add(New ListViewItem(New String() {f.Titre, f.Aff_Num_serie.Text, f.nom.Text, f.TxtStatut.Text}))
        Next
    End Sub

End Class
