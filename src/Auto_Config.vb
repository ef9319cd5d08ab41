Imports System.Data
Imports System.Data.OleDb
Imports System.Timers
Imports Phidget21
Imports System.Runtime.InteropServices

Public Class Auto_Config

    Dim a_Inp() As String = {"GM224", "GM226", "GM227"}
    Dim a_cols() As String = {"HT", "Hz", "Dir", "SL", "DP5", "Pa", "PWM", "LV1", "LV2", "LI1"}
    Dim a_tableaux() As System.Array

    Private Sub Auto_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer's DataMember "Automate" picks the table once the grid is bound to the whole
        ' data set.
        Me.DataGridView1.DataSource = Me.DataSet2

        interface1.Items.Clear()
        interface2.Items.Clear()
        interface3.Items.Clear()

        ' The blank first entry lets an input be left with no board; the same board list goes to
        ' all three boxes.
        interface1.Items.Add(String.Empty)
        interface2.Items.Add(String.Empty)
        interface3.Items.Add(String.Empty)

        For Each Carte_row As DataRow In Form1.DS_F1.Carte.Rows
            interface1.Items.Add(Carte_row("Num_serie"))
            interface2.Items.Add(Carte_row("Num_serie"))
            interface3.Items.Add(Carte_row("Num_serie"))
        Next

        Inp1_LI.Items.AddRange(a_Inp)
        Inp1_LV.Items.AddRange(a_cols)

        ' These boxes are editable, so the saved board number shows even if it is no longer in the
        ' list.
        interface1.Text = Automate.Conf_active("Numero_de_serie_Inter1").Objet.Text
        interface2.Text = Automate.Conf_active("Inter2").Objet.Text
        interface3.Text = Automate.Conf_active("Inter3").Objet.Text

        Inp1_LI.Text = "GM226"
        Inp1_LV.Text = "SL"

        Enregistrer.Enabled = True

    End Sub

    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quitter.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer.Click

        For Each ligne As DataSet2.AutomateRow In Automate.DS_Automate.Automate
            ' Le numéro de série choisi pour l'interface de la ligne passe par l'étiquette liée à
            ' la ligne, comme les délais de l'automate.
            If ligne.Type_Data = "Numéro de série" Then
                Automate.Conf_active(ligne.Nom_Parametre).Objet.Text = Controls("interface" + ligne.Num_Interface).Text
            End If
        Next

        ' la commande de l'update est ici une procédure stockée où l'environnement 
        ' de visual studio ne convient pas. Il est préférable d'utiliser la ligne qui suit :
        Automate.DS_Automate.AcceptChanges()

        Automate.DS_Automate.WriteXml(Automate.Fichier_Automate)

        ' Stays disabled until one of the three boxes changes again.
        Enregistrer.Enabled = False

    End Sub

    Private Sub interface_auto_change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles interface1.SelectedIndexChanged, interface2.SelectedIndexChanged, interface3.SelectedIndexChanged
        Enregistrer.Enabled = True
    End Sub

End Class
