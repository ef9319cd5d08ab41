''' <summary>
''' Test the main window's tools for data files and settings: merging logs, converting a log to
''' hourly figures, opening data files and the card table in a grid, the module view, the sensor
''' base, the security timer and the notification mail. The Log helper writes a Dataset3 file as the
''' card windows do, Ui.Choisir_fichiers sets what OpenFileDialog1 returns, and the menu item is
''' clicked next. Most tests start Programme.Demarrer in a new folder and check the files written
''' beside the chosen source.
''' </summary>
Public Class Tests_Outils

    ''' <summary>Un fichier de log comme ceux qu'enregistrent les fenêtres de carte.</summary>
    Private Shared Function Log(ByVal dossier As String, ByVal nom As String, ParamArray ByVal lignes()() As String) As String
        Dim ds As New Dataset3
        For Each l As String() In lignes
            ' Each inner array needs four strings, passed in order to AddLogRow as timestamp,
            ' channel, label and value in the way these tests use them; a shorter array throws
            ' IndexOutOfRangeException.
            ds.Log.AddLogRow(l(0), l(1), l(2), l(3))
        Next
        Dim fichier As String = Path.Combine(dossier, nom)
        ' The file lands in the test folder, where the tools write their output next to it.
        ds.WriteXml(fichier)
        Return fichier
    End Function

    <Fact>
    Public Sub La_concatenation_reunit_les_fichiers_dans_un_nouveau_fichier()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim a As String = Log(dossier, "a.xml", {"2026-01-05 10:00:00", "Log0", "EA", "1"})
                        Dim b As String = Log(dossier, "b.xml", {"2026-01-05 11:00:00", "Log0", "EA", "2"}, {"2026-01-05 12:00:00", "Log1", "EA", "3"})
                        ' Both files are chosen in one dialog; the merge is named after the first,
                        ' so a.xml gives a_fusion.xml.
                        Ui.Choisir_fichiers(f.OpenFileDialog1, a, b)
                        f.ToolStripMenuItem7.PerformClick()
                        Dim lu As New Dataset3
                        lu.ReadXml(Path.Combine(dossier, "a_fusion.xml"))
                        ' One row from a plus two from b gives three, and a itself keeps its
                        ' single row.
                        Assert.Equal(3, lu.Log.Count)
                        lu = New Dataset3
                        lu.ReadXml(a)
                        Assert.Equal(1, lu.Log.Count)
                        ' Une extension en majuscules : le fichier choisi reste tel quel.
                        Dim c As String = Log(dossier, "C.XML", {"2026-01-05 13:00:00", "Log0", "EA", "4"})
                        Ui.Choisir_fichiers(f.OpenFileDialog1, c, b)
                        f.ToolStripMenuItem7.PerformClick()
                        lu = New Dataset3
                        lu.ReadXml(c)
                        Assert.Equal(1, lu.Log.Count)
                        ' The output takes the chosen file's base name, C_fusion.xml, with a
                        ' lower-case extension.
                        Assert.True(File.Exists(Path.Combine(dossier, "C_fusion.xml")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub La_conversion_donne_la_moyenne_horaire_et_la_variation_horaire()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim a As String = Log(dossier, "mai.xml",
                                              {"2026-01-05 10:00:00", "Vap. Traitée0", "A", "10"}, {"2026-01-05 10:30:00", "Vap. Traitée0", "A", "20"},
                                              {"2026-01-05 11:00:00", "Vap. Traitée0", "A", "30"}, {"2026-01-05 11:30:00", "Vap. Traitée0", "A", "40"},
                                              {"2026-01-05 12:15:00", "Vap. Traitée0", "A", "50"},
                                              {"2026-01-05 10:00:00", "H2S0", "B", "100"}, {"2026-01-05 10:30:00", "H2S0", "B", "130"},
                                              {"2026-01-05 12:30:00", "H2S0", "B", "160"},
                                              {"2026-01-05 10:00:00", "Vap. Traitée1", "C", "10"}, {"2026-01-05 11:30:00", "Vap. Traitée1", "C", "20"},
                                              {"2026-01-05 12:00:00", "Vap. Traitée1", "C", "30"}, {"2026-01-05 12:30:00", "Vap. Traitée1", "C", "40"},
                                              {"2026-01-05 10:00:00", "H2S1", "D", "100"}, {"2026-01-05 10:30:00", "H2S1", "D", "130"},
                                              {"2026-01-05 12:00:00", "H2S1", "D", "160"}, {"2026-01-05 12:30:00", "H2S1", "D", "170"})
                        Ui.Choisir_fichiers(f.OpenFileDialog1, a)
                        ' ToolStripMenuItem8 converts the chosen log into mai_heure.xml beside it.
                        f.ToolStripMenuItem8.PerformClick()
                        Dim lu As New DataSet
                        lu.ReadXml(Path.Combine(dossier, "mai_heure.xml"))
                        ' Voie IS NOT NULL keeps only data rows, and sorting by Voie fixes the
                        ' order H2S0, H2S1, Vap. Traitée0, Vap. Traitée1 used by the indexes
                        ' below.
                        Dim heures As DataRow() = lu.Tables(0).Select("Voie IS NOT NULL", "Voie")
                        ' One row per channel, each for the hour labelled 12 in dd/MM/yy HH form,
                        ' with values written as three integer digits and two decimals.
                        Assert.Equal(4, heures.Length)
                        Assert.Equal({"H2S0", "05/01/26 12", "060.00"}, {heures(0)("Voie"), heures(0)("Ladate"), heures(0)("Valeur")})
                        ' 35 is the mean of 30 and 40, each held half an hour between 11:00 and
                        ' 12:00; the 12:15 reading of 50 lies past that hour.
                        Assert.Equal({"Vap. Traitée0", "05/01/26 12", "035.00"}, {heures(2)("Voie"), heures(2)("Ladate"), heures(2)("Valeur")})
                        ' Un relevé pile sur la fin de l'heure la clôt : 10 puis 20 une demi-heure chacun, et
                        ' 130 puis 160 une heure et demie plus tard.
                        Assert.Equal({"Vap. Traitée1", "05/01/26 12", "015.00"}, {heures(3)("Voie"), heures(3)("Ladate"), heures(3)("Valeur")})
                        Assert.Equal({"H2S1", "05/01/26 12", "045.00"}, {heures(1)("Voie"), heures(1)("Ladate"), heures(1)("Valeur")})
                        ' Une extension en majuscules : l'archive choisie n'est pas écrasée.
                        Dim juin As String = Path.Combine(dossier, "JUIN.XML")
                        ' Moving rather than copying leaves one source, now named with an
                        ' upper-case extension.
                        File.Move(a, juin)
                        Ui.Choisir_fichiers(f.OpenFileDialog1, juin)
                        f.ToolStripMenuItem8.PerformClick()
                        Assert.True(File.Exists(Path.Combine(dossier, "JUIN_heure.xml")))
                        Dim source As New Dataset3
                        source.ReadXml(juin)
                        ' The source still holds all 16 readings: 5 and 4 for the Vap. Traitée
                        ' channels, 3 and 4 for H2S.
                        Assert.Equal(16, source.Log.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Les_fichiers_de_donnees_s_ouvrent_dans_une_grille()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim a As String = Log(dossier, "a.xml", {"2026-01-05 10:00:00", "Log0", "EA", "1"}, {"2026-01-05 11:00:00", "Log0", "EA", "2"})
                        ' The items are checked after ShowDropDown; the list holds an entry with
                        ' empty text and one named Carte, the serial the card-table test finds in
                        ' the file.
                        f.ToolStripMenuItem4.ShowDropDown()
                        Assert.Equal({"Ouvrir des fichiers de données...", "Table des cartes", "", "Carte"}, f.ToolStripMenuItem4.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
                        Ui.Choisir_fichiers(f.OpenFileDialog1, a)
                        f.ToolStripMenuItem4.DropDownItems(0).PerformClick()
                        ' Opening a data file shows it in a Form3 titled with the file name, its
                        ' grid bound to a DataTable holding the file's two rows.
                        Dim grille As Form3 = Application.OpenForms.OfType(Of Form3)().Single()
                        Assert.Equal("a.xml", grille.Text.Trim())
                        Assert.Equal(2, CType(grille.DataGridView2.DataSource, DataTable).Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub La_table_des_cartes_se_modifie_et_s_enregistre()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Ui.Dialogues("Form3") = Sub(d As Form)
                                                    ' The dialog is scripted to edit the first card's
                                                    ' Adresse and close; closing must write the table
                                                    ' back to XML_file_path_Loc.
                                                    Dim table As DataTable = CType(CType(d, Form3).DataGridView2.DataSource, DataTable)
                                                    table.Rows(0)("Adresse") = "192.168.0.9"
                                                    d.Close()
                                                End Sub
                        f.ToolStripMenuItem4.ShowDropDown()
                        ' Item 1 is Table des cartes in the list checked by the previous test.
                        f.ToolStripMenuItem4.DropDownItems(1).PerformClick()
                        Dim lu As New Dataset1
                        lu.ReadXml(f.XML_file_path_Loc)
                        Assert.Equal("192.168.0.9", lu.Carte.FindByNum_serie("Carte").Adresse)
                    End Sub)
    End Sub

    <Fact>
    Public Sub La_vue_des_modules_liste_les_fenetres_de_carte()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Tests_Cartes.Demarrer(dossier)
                        f.ToolStripMenuItem28.PerformClick()
                        f.ToolStripMenuItem33.PerformClick()
                        Dim vue As Form4 = Application.OpenForms.OfType(Of Form4)().Single()
                        ' The first list entry describes the card window opened by
                        ' ToolStripMenuItem28: name, serial, board model and connection state.
                        Assert.Equal({"Carte Locale", "12345", "InterfaceKit 8/8/8", "Interface connectée"}, vue.Liste.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub La_base_des_capteurs_est_reecrite_par_defaut()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        ' Une base vidée et enregistrée comme le fait le dialogue des capteurs.
                        f.DS_F1.Capteur.Clear()
                        Ui.Dialogues("Capteur") = Sub(d As Form)
                                                      ' Saving the emptied table through the dialog writes
                                                      ' a sensor base with no rows.
                                                      CType(d, Capteur).Enregistrer.PerformClick()
                                                      d.Close()
                                                  End Sub
                        f.Config_Capteur.PerformClick()
                        f.ToolStripMenuItem9.PerformClick()
                        f = Programme.Demarrer(dossier)
                        ' After ToolStripMenuItem9 and a restart the base holds 33 sensors rather
                        ' than none, so the default base was written back.
                        Assert.Equal(33, f.DS_F1.Capteur.Count)
                        Assert.Equal("0.244379", f.DS_F1.Capteur(0).d1)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Sans_cle_la_verification_de_securite_bloque_la_fenetre_et_ouvre_les_capteurs_en_consultation()
        Ui.Executer(Sub()
                        Dim f As Form1 = Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau())
                        ' Starting at False means the assertion below passes only if the Capteur
                        ' dialog really opened read-only.
                        Dim lecture_seule As Boolean = False
                        Ui.Dialogues("Capteur") = Sub(d As Form)
                                                      ' Read inside the handler because the form is closed
                                                      ' right after.
                                                      lecture_seule = CType(d, Capteur).Grille.ReadOnly
                                                      d.Close()
                                                  End Sub
                        ' The security timer's handler is invoked by name so the check runs
                        ' without waiting for the timer.
                        Ui.Appeler(f, "timer_securite_off_Tick", f.timer_securite_off, EventArgs.Empty)
                        Assert.Equal("Aucune clé de sécurité valable n'est enregistrée : le programme est bloqué.", Ui.Messages.Last())
                        ' With no valid key the message is shown, the main window is disabled and
                        ' the sensor grid can only be viewed.
                        Assert.False(f.Enabled)
                        Assert.True(lecture_seule)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Les_caracteristiques_des_capteurs_s_ouvrent_modifiables()
        Ui.Executer(Sub()
                        Dim f As Form1 = Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau())
                        ' Starting at True means the test fails if the dialog never opens.
                        Dim lecture_seule As Boolean = True
                        Ui.Dialogues("Capteur") = Sub(d As Form)
                                                      lecture_seule = CType(d, Capteur).Grille.ReadOnly
                                                      d.Close()
                                                  End Sub
                        f.Config_Capteur.PerformClick()
                        Assert.False(lecture_seule)
                    End Sub)
    End Sub

    <Fact>
    Public Sub L_e_mail_de_notification_part_vers_le_serveur_des_reglages()
        Using serveur As New Serveur_SMTP
            Ui.Executer(Sub()
                            Dim f As Form1 = Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau())
                            ' The notification goes to smtp_server, set here to the local test
                            ' server.
                            f.smtp_server = "127.0.0.1"
                            f.ToolStripMenuItem34.PerformClick()
                            ' The mail may arrive after the click returns, so the test polls
                            ' before checking the sender address and the notification text.
                            Assert.True(Ui.Attendre(Function() serveur.Messages.Count > 0))
                            Assert.Contains("acquisition@localhost", serveur.Messages(0))
                            Assert.Contains("Acquisition : notification du", serveur.Messages(0))
                        End Sub)
        End Using
    End Sub

End Class
