''' <summary>
''' Drive the card window's configuration features through its own controls. Ouvrir starts the
''' program with local card 12345 bound to a configuration and returns that card's window, and Ligne
''' fetches one Config row by configuration, type and channel number. Each test runs inside
''' Ui.Executer, queues message-box answers in Ui.Reponses and registers a handler in Ui.Dialogues
''' before clicking the button that opens the dialog. Results are checked in three places: the
''' in-memory dataset, the window's text boxes, and the XML file reread from XML_file_path_Loc.
''' </summary>
Public Class Tests_Configuration

    ''' <summary>La fenêtre de la carte locale, liée à la configuration MAN dont toutes les voies sont actives.</summary>
    Private Shared Function Ouvrir(ByRef f As Form1, Optional ByVal config As String = "MAN") As Interface1
        Dim dossier As String = Nothing
        f = Tests_Cartes.Demarrer(dossier)
        ' The serial 12345 must match the one passed to Connecter_carte next, and the second
        ' argument names the configuration the card is bound to.
        f.DS_F1.Carte.AddCarteRow("12345", config, False, "True", "", "", "")
        ' Connecting opens a window for the card, which Derniere_fenetre then returns as the
        ' newest one.
        f.Connecter_carte("12345", EventArgs.Empty)
        Return Tests_Cartes.Derniere_fenetre(f)
    End Function

    Private Shared Function Ligne(ByVal f As Form1, ByVal config As String, ByVal type As String, ByVal numero As Integer) As Dataset1.ConfigRow
        ' Str puts a leading space before a non-negative number, so channel 2 gives the filter
        ' Numero=' 2', the same form Tests_Log uses for channel 0; indexing (0) throws
        ' IndexOutOfRangeException when no row matches.
        Return f.DS_F1.Config.Select("Id_Config='" & config & "' AND Type='" & type & "' AND Numero='" & Str(numero) & "'")(0)
    End Function

    <Fact>
    Public Sub Le_dialogue_des_voies_enregistre_une_voie_et_la_fenetre_la_montre()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim w As Interface1 = Ouvrir(f)
                        ' The handler registered under Form2 scripts the channel dialog that
                        ' Config_bouton opens below, so it has to be in place before that click.
                        Ui.Dialogues("Form2") = Sub(d As Form)
                                                    Dim c As Form2 = CType(d, Form2)
                                                    c.Combo_Num_voie.SelectedIndex = 2
                                                    ' Setting SelectedIndex from code does not raise
                                                    ' SelectionChangeCommitted, so the handler is
                                                    ' invoked by name to load the chosen channel into
                                                    ' the dialog.
                                                    Ui.Appeler(c, "Combo_Num_voie_SelectionChangeCommitted", c.Combo_Num_voie, EventArgs.Empty)
                                                    c.Libelle.Text = "Pression"
                                                    c.Enregistrer.PerformClick()
                                                    ' Index 1 of the type list switches the dialog to
                                                    ' the Entree channels, so the second save targets
                                                    ' Entree 2 while the first went to Log 2.
                                                    c.Combo_type_voie.SelectedIndex = 1
                                                    Ui.Appeler(c, "type_voie_changecommitted", c.Combo_type_voie, EventArgs.Empty)
                                                    c.Combo_Num_voie.SelectedIndex = 2
                                                    Ui.Appeler(c, "Combo_Num_voie_SelectionChangeCommitted", c.Combo_Num_voie, EventArgs.Empty)
                                                    c.Libelle.Text = "Porte"
                                                    c.Enregistrer.PerformClick()
                                                    c.Quitter.PerformClick()
                                                End Sub
                        w.Config_bouton.PerformClick()
                        ' Both the dataset row and the window's label must show the new text, so
                        ' saving updates the open window as well as the table.
                        Assert.Equal("Pression", Ligne(f, "MAN", "Log", 2).Libelle)
                        Assert.Equal("Pression", w.EA2_txt.Text)
                        Assert.Equal("Porte", Ligne(f, "MAN", "Entree", 2).Libelle)
                        Assert.Equal("Porte", w.EL2_txt.Text)
                        Dim lu As New Dataset1
                        lu.ReadXml(f.XML_file_path_Loc)
                        ' Rereading the file shows the save reached disk, and a count of one shows
                        ' the label went only to the Log channel and not also to the Entree row.
                        Assert.Equal(1, lu.Config.Select("Libelle='Pression'").Length)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Abandonner_les_modifications_recharge_la_voie_modifiee()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim w As Interface1 = Ouvrir(f)
                        ' Queued for the one message box expected when leaving with an unsaved
                        ' change; Ui.Messages later counts that single message.
                        Ui.Reponses.Enqueue("OK")
                        Ui.Dialogues("Form2") = Sub(d As Form)
                                                    Dim c As Form2 = CType(d, Form2)
                                                    c.Combo_Num_voie.SelectedIndex = 3
                                                    Ui.Appeler(c, "Combo_Num_voie_SelectionChangeCommitted", c.Combo_Num_voie, EventArgs.Empty)
                                                    ' Typing an offset changes the window's
                                                    ' T_EA_décalage at once, before any save, as the
                                                    ' next assertion shows.
                                                    c.NumericUpDown1.Text = "50"
                                                    Assert.Equal(50S, w.T_EA_décalage(3))
                                                    c.Combo_Num_voie.SelectedIndex = 5
                                                    Ui.Appeler(c, "Combo_Num_voie_SelectionChangeCommitted", c.Combo_Num_voie, EventArgs.Empty)
                                                    ' Moving to channel 5 without saving puts channel
                                                    ' 3's offset back to 0, so the pending edit is
                                                    ' dropped and that channel reloaded.
                                                    Assert.Equal(0S, w.T_EA_décalage(3))
                                                    Assert.Equal(5S, c.voie_en_cours)
                                                    c.Enregistrer.Enabled = False
                                                    c.Quitter.PerformClick()
                                                End Sub
                        w.Config_bouton.PerformClick()
                        Assert.Equal(1, Ui.Messages.Count)
                        ' Ecart is still 0 in the Config row, so the typed 50 never reached the
                        ' dataset.
                        Assert.Equal(0L, Ligne(f, "MAN", "Log", 3).Ecart)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Creer_choisir_et_supprimer_une_configuration()
        Ui.Executer(Sub()
                        Dim f As Form1 = Nothing
                        Dim w As Interface1 = Ouvrir(f)
                        ' MAN is given as the new name; an existing name must be refused with a
                        ' message and nothing created.
                        Ui.Reponses.Enqueue("MAN")
                        w.CréerToolStripMenuItem.PerformClick()
                        Assert.Contains("Ce nom de configuration existe déjà.", Ui.Messages)
                        Ui.Reponses.Enqueue("Essai")
                        w.CréerToolStripMenuItem.PerformClick()
                        ' A new configuration gets 25 Config rows and becomes the window's
                        ' selected one.
                        Assert.Equal(25, f.DS_F1.Config.Select("Id_Config='Essai'").Length)
                        Assert.Equal("Essai", w.Config_selectionnee)
                        Dim lu As New Dataset1
                        lu.ReadXml(f.XML_file_path_Loc)
                        ' The card row switches to the new configuration and the change is already
                        ' written to the file.
                        Assert.Equal("Essai", lu.Carte.FindByNum_serie("12345").Id_Config)

                        ' Both handlers are invoked by name to fill the Charger and Supprimer
                        ' submenus, whose items the clicks below reach by name.
                        Ui.Appeler(w, "combodeployer_config_OK", w.ConfigToolStripMenuItem, EventArgs.Empty)
                        Ui.Appeler(w, "combodeployer_config", w.ConfigToolStripMenuItem, EventArgs.Empty)
                        Assert.Equal(1, w.ChargerToolStripMenuItem.DropDownItems.Count)
                        w.SupprimerToolStripMenuItem.DropDownItems("Essai").PerformClick()
                        ' Deleting a configuration that this window uses is refused with a message
                        ' naming the window.
                        Assert.Contains("Elle est utilisée par la fenêtre", Ui.Messages.Last())
                        ' Enabling Log 1 in Essai lets the load show that only active channels get
                        ' a visible text box: EA1 shows, EA0 stays hidden.
                        Ligne(f, "Essai", "Log", 1).Activee = True
                        w.ChargerToolStripMenuItem.DropDownItems("Essai").PerformClick()
                        Assert.True(w.EA1_txt.Visible)
                        Assert.False(w.EA0_txt.Visible)

                        ' The window and the card row both go back to MAN, so Essai is no longer
                        ' in use and may be deleted.
                        w.Config_selectionnee = "MAN"
                        f.DS_F1.Carte.FindByNum_serie("12345").Id_Config = "MAN"
                        ' Cancel answers the deletion prompt, so all 25 rows remain; the second
                        ' click, with no answer queued, removes them.
                        Ui.Reponses.Enqueue("Cancel")
                        w.SupprimerToolStripMenuItem.DropDownItems("Essai").PerformClick()
                        Assert.Equal(25, f.DS_F1.Config.Select("Id_Config='Essai'").Length)
                        w.SupprimerToolStripMenuItem.DropDownItems("Essai").PerformClick()
                        Assert.Equal(0, f.DS_F1.Config.Select("Id_Config='Essai'").Length)
                    End Sub)
    End Sub

End Class
