''' <summary>
''' Cover the card's measurement log: the log window, recording into numbered files that are mailed
''' once complete, the main window's connection journal, and the error shown for a missing log
''' folder. Ouvrir starts the program with card 12345 on configuration MAN and analog input 0
''' logged, and tests add readings by invoking Ajout_Log_EA by name. Mail goes to a local
''' Serveur_SMTP whose received messages the tests poll.
''' </summary>
Public Class Tests_Log

    ''' <summary>La carte locale ouverte sur la configuration MAN, l'entrée analogique 0 au log.</summary>
    Private Shared Function Ouvrir(ByRef f As Form1, ByRef dossier As String) As Interface1
        ' Demarrer fills dossier with the test folder, which the later file checks combine with
        ' file names.
        f = Tests_Cartes.Demarrer(dossier)
        f.DS_F1.Carte.AddCarteRow("12345", "MAN", False, "True", "", "", "")
        ' Numero holds channel 0 as ' 0', the form Str produces, and the flag is set before
        ' Connecter_carte opens the window.
        f.DS_F1.Config.Select("Id_Config='MAN' AND Type='Log' AND Numero=' 0'")(0)("Log") = True
        f.Connecter_carte("12345", EventArgs.Empty)
        Return Tests_Cartes.Derniere_fenetre(f)
    End Function

    <Fact>
    Public Sub La_fenetre_de_log_montre_les_mesures_et_se_cache_a_la_fermeture()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim dossier As String = Nothing
                        Dim w As Interface1 = Ouvrir(f, dossier)
                        w.VoirLeLogToolStripMenuItem.PerformClick()
                        Dim log As Form3 = Application.OpenForms.OfType(Of Form3)().Single()
                        Assert.True(log.Visible)
                        Dim ligne As Dataset3.LogRow = log.Dataset3.Log(0)
                        Assert.Equal("Log0", ligne.Voie)
                        Assert.Equal(w.EA0_txt.Text, ligne.Libelle)
                        ' The first entry is the value of input 0, written with a comma as the
                        ' decimal separator.
                        Assert.Equal("500,00", ligne.Valeur)
                        For i As Integer = 1 To 5
                            ' Each call appends one reading of input 0, so after five both grid
                            ' and table hold the first entry plus five.
                            Ui.Appeler(w, "Ajout_Log_EA", "0")
                        Next
                        Assert.Equal(6, log.DataGridView2.Rows.Count)
                        Assert.Equal(6, log.Dataset3.Log.Count)
                        ' Closing only hides the log window, so it keeps its rows and can be shown
                        ' again.
                        log.Fermer.PerformClick()
                        Assert.False(log.Visible)
                        Assert.False(log.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub L_enregistrement_ecrit_des_fichiers_qui_se_suivent_et_envoie_chaque_fichier_fini()
        Using serveur As New Serveur_SMTP
            Ui.Executer(Sub()
                            Dim f As Form1 = Nothing
                            Dim dossier As String = Nothing
                            Dim w As Interface1 = Ouvrir(f, dossier)
                            ' These settings make recording split into successive files and mail
                            ' each finished file to the local server.
                            f.longueur_log = "300"
                            f.envoi_email = "Oui"
                            f.smtp_server = "127.0.0.1"
                            w.DémarrerLenregistementToolStripMenuItem.PerformClick()
                            For i As Integer = 1 To 12
                                Ui.Appeler(w, "Ajout_Log_EA", "0")
                            Next
                            ' Files are named serial_date_n index.xml, with the index starting at
                            ' 1.
                            Dim premier As String = Path.Combine(dossier, "12345_" & Now.ToString("yyyyMMdd") & "_n 1.xml")
                            Assert.True(File.Exists(premier))
                            ' No file whose name starts with an underscore may remain in the
                            ' folder while recording.
                            Assert.Empty(Directory.GetFiles(dossier, "_*"))
                            Dim lu As New Dataset3
                            lu.ReadXml(premier)
                            Assert.True(lu.Log.Count >= 10)
                            For i As Integer = 1 To 10
                                Ui.Appeler(w, "Ajout_Log_EA", "0")
                            Next
                            ' Ten more readings start the second file, which finishes the first
                            ' and leads to its mail, awaited below.
                            Assert.True(File.Exists(premier.Replace("_n 1.xml", "_n 2.xml")))
                            Dim fini As String = "12345_" & Now.ToString("yyyyMMdd") & "_n 1.xml"
                            ' ToArray takes a snapshot of the server's messages before they are
                            ' searched.
                            Assert.True(Ui.Attendre(Function() serveur.Messages.ToArray().Any(Function(m) m.Contains(fini))))
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Le_log_de_la_fenetre_principale_montre_le_journal_des_connexions()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim dossier As String = Nothing
                        Ouvrir(f, dossier)
                        Dim lignes As Integer = 0
                        Ui.Dialogues("Form3") = Sub(d As Form)
                                                    ' The journal dialog is read and closed by this
                                                    ' handler, so the click below returns.
                                                    lignes = CType(d, Form3).DataGridView2.Rows.Count
                                                    d.Close()
                                                End Sub
                        f.ToolStripMenuItem18.PerformClick()
                        Assert.True(lignes >= 1)
                        Dim lu As New Dataset3
                        lu.ReadXml(Path.Combine(dossier, "Acquisition_Journal.xml"))
                        ' The journal file's first row records the connection made in Ouvrir.
                        Assert.Equal("Connexion de l'interface 12345", lu.Log(0).Libelle)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Un_dossier_de_log_introuvable_est_signale()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim dossier As String = Nothing
                        Dim w As Interface1 = Ouvrir(f, dossier)
                        ' Pointing Chemin_Log at a folder that does not exist makes
                        ' ToolStripMenuItem2 report the failure instead of opening it.
                        f.Chemin_Log = Path.Combine(dossier, "absent")
                        w.ToolStripMenuItem2.PerformClick()
                        Assert.StartsWith("Le dossier des logs ne s'ouvre pas : ", Ui.Messages.Last())
                    End Sub)
    End Sub

End Class
