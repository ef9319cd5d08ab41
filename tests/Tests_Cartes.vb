''' <summary>
''' Exercises the board-connection menus of the main window against two simulated boards, 12345 and
''' 67890, whose descriptions are written into a fresh test folder. Demarrer prepares that folder
''' and starts the program. Reseau queues an automatic answer for the next Connexion dialog, and
''' Derniere_fenetre finds the newest board window. Each test clicks a menu item, then inspects
''' LesFenetres, the window's fields and the messages gathered in Ui.Messages. Network tests move
''' heure_derniere_connexion thirty seconds back between attempts, because the program refuses a new
''' network connection within 25 seconds of the last one.
''' </summary>
Public Class Tests_Cartes

    ''' <summary>
    ''' Each constant is one semicolon-separated board description handed to
    ''' Acquisition.Tests.Dossier.Cartes. The tests rely on the serial number in the first field and
    ''' the port in the fourth. They also rely on the leading values of the last two lists, which
    ''' the live-update test rewrites to change an analog reading and a counting input.
    ''' </summary>
    Friend Const Carte_locale As String = "12345;InterfaceKit 8/8/8;;0;;500,120,0,0,1000,0,0,0;1,0,0,0,0,0,0,0"
    Friend Const Carte_reseau As String = "67890;InterfaceKit 8/8/8;127.0.0.1;5100;secret;250,250,250,250,0,0,0,0;0,1,0,1,0,0,0,0"

    ''' <summary>Le programme démarré avec les deux cartes simulées.</summary>
    Friend Shared Function Demarrer(ByRef dossier As String) As Form1
        ' ByRef hands the fresh folder path back to the caller, which later needs it to restart
        ' with saved boards or to rewrite the board descriptions while the program runs.
        dossier = Acquisition.Tests.Dossier.Nouveau()
        Acquisition.Tests.Dossier.Cartes(dossier, Carte_locale, Carte_reseau)
        Return Programme.Demarrer(dossier)
    End Function

    ''' <summary>La fenêtre de carte ouverte en dernier.</summary>
    Friend Shared Function Derniere_fenetre(ByVal f As Form1) As Interface1
        Dim derniere As Interface1 = Nothing
        For Each w As Interface1 In f.LesFenetres.Values
            ' Mid takes the name from its tenth character on, and that text is read as a number.
            ' The window with the largest number counts as the last one opened, and Nothing is
            ' returned when LesFenetres is empty.
            If derniere Is Nothing OrElse CInt(Mid(w.Name, 10)) > CInt(Mid(derniere.Name, 10)) Then derniere = w
        Next
        Return derniere
    End Function

    Private Shared Sub Reseau(ByVal adresse As String, ByVal port As String, ByVal mdp As String, ByVal serie As String)
        ' The handler is stored under the dialog name and replaces any earlier one, so it answers
        ' only dialogs opened after this call. It fills address, port, password and serial number,
        ' then confirms with Ok.
        Ui.Dialogues("Connexion") = Sub(d As Form)
                                        Dim c As Connexion = CType(d, Connexion)
                                        c.IP.Text = adresse
                                        c.Port.Text = port
                                        c.mdp.Text = mdp
                                        c.Carte.Text = serie
                                        c.Ok.PerformClick()
                                    End Sub
    End Sub

    <Fact>
    Public Sub Connexion_locale_ouvre_la_premiere_carte_et_affiche_ses_valeurs()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        f.ToolStripMenuItem28.PerformClick()
                        Dim w As Interface1 = Derniere_fenetre(f)
                        Assert.Equal("12345", w.Aff_Num_serie.Text)
                        Assert.Equal("Interface connectée", w.TxtStatut.Text)
                        Assert.True(w.Enabled)
                        Assert.Equal("500", w.T_EA_valeur_B(0).Text)
                        Assert.Equal("Carte Locale", f.ToolStripMenuItem17.DropDownItems(w.Name).Text)
                        f.ToolStripMenuItem28.PerformClick()
                        Assert.Equal(1, f.LesFenetres.Count)
                        ' Comparing the whole Ui.Messages array also proves that the first
                        ' connection showed no message at all.
                        Assert.Equal({"Cette carte est déjà ouverte."}, Ui.Messages)
                    End Sub)
    End Sub

    ''' <summary>
    ''' With only the serial number filled in, the ToolStripMenuItem2 connection must pick board
    ''' 67890 rather than the first board. The window is then titled "Carte 67890".
    ''' </summary>
    <Fact>
    Public Sub Connexion_locale_par_numero_de_serie()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        Ui.Dialogues("Connexion") = Sub(d As Form)
                                                        CType(d, Connexion).Carte.Text = "67890"
                                                        CType(d, Connexion).Ok.PerformClick()
                                                    End Sub
                        f.ToolStripMenuItem2.PerformClick()
                        Assert.Equal(1, f.LesFenetres.Count)
                        Assert.Equal("67890", Derniere_fenetre(f).Aff_Num_serie.Text)
                        Assert.Equal("Carte 67890", Derniere_fenetre(f).Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' The attempts run in this order. An address with no board behind it fails with the
    ''' address-and-port message. A wrong password is refused and opens no window. An immediate
    ''' retry with correct details is stopped by the 25-second wait. A port with trailing characters
    ''' still connects and turns the server status green. A final attempt to the same board is
    ''' refused as already open.
    ''' </summary>
    <Fact>
    Public Sub Connexion_reseau_refuse_une_adresse_sans_carte_un_mot_de_passe_faux_puis_attend_25_secondes()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        Reseau("127.0.0.2", "5100", "secret", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Equal("La connexion réseau avec la carte a échoué." & vbCrLf & "Vérifiez l'adresse et le port du serveur.", Ui.Messages.Last())
                        ' Moving the last connection time thirty seconds back lifts the 25-second
                        ' wait, so the next attempt actually reaches the server.
                        f.heure_derniere_connexion = Now.AddSeconds(-30)
                        Reseau("127.0.0.1", "5100", "faux", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Contains("Mot de passe refusé par le serveur de la carte.", Ui.Messages)
                        Assert.Equal(0, f.LesFenetres.Count)
                        ' No time reset precedes this attempt, so the wait rule must stop it even
                        ' though every detail is right.
                        Reseau("127.0.0.1", "5100", "secret", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Contains("Attendez 25 secondes entre deux connexions réseau.", Ui.Messages)
                        f.heure_derniere_connexion = Now.AddSeconds(-30)
                        ' Le dialogue prend "5100x" pour le port 5100.
                        Reseau("127.0.0.1", "5100x", "secret", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Dim w As Interface1 = Derniere_fenetre(f)
                        Assert.Equal("67890", w.Aff_Num_serie.Text)
                        Assert.Equal(Drawing.Color.Green, w.statutserveur.BackColor)
                        f.heure_derniere_connexion = Now.AddSeconds(-30)
                        Reseau("127.0.0.1", "5100", "secret", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Equal("Cette carte est déjà ouverte.", Ui.Messages.Last())
                        Assert.Equal(1, f.LesFenetres.Count)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Cancelling must show no message and open no window, even with an address filled in.
    ''' Confirming with every field empty must report the missing address and port.
    ''' </summary>
    <Fact>
    Public Sub Connexion_reseau_annulee_ou_sans_adresse_n_ouvre_rien()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        Ui.Dialogues("Connexion") = Sub(d As Form)
                                                        CType(d, Connexion).IP.Text = "127.0.0.1"
                                                        CType(d, Connexion).Annuler.PerformClick()
                                                    End Sub
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Empty(Ui.Messages)
                        Reseau("", "", "", "")
                        f.ToolStripMenuItem3.PerformClick()
                        Assert.Contains("Indiquez l'adresse et le port du serveur de la carte.", Ui.Messages)
                        Assert.Equal(0, f.LesFenetres.Count)
                    End Sub)
    End Sub

    ''' <summary>Le programme redémarré avec ces cartes enregistrées dans son fichier de configuration.</summary>
    Private Shared Function Demarrer_avec(ByVal dossier As String, ParamArray ByVal cartes()() As String) As Form1
        ' The first start only loads the configuration dataset. Carte rows are then added with the
        ' given serial, "INI" and False followed by the four remaining array items, written to
        ' XML_file_path_Loc, and the second start reads them back from that file.
        Dim f As Form1 = Programme.Demarrer(dossier)
        For Each c As String() In cartes
            f.DS_F1.Carte.AddCarteRow(c(0), "INI", False, c(1), c(2), c(3), c(4))
        Next
        f.DS_F1.WriteXml(f.XML_file_path_Loc)
        Return Programme.Demarrer(dossier)
    End Function

    ''' <summary>
    ''' A saved board whose second item is "True" opens locally from its entry in
    ''' ToolStripMenuItem31. Clicking the entry again keeps a single window and reports, in its own
    ''' wording, that the window is already open.
    ''' </summary>
    <Fact>
    Public Sub Carte_enregistree_verrouillee_s_ouvre_en_local_une_seule_fois()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Demarrer(dossier)
                        Dim f As Form1 = Demarrer_avec(dossier, {"12345", "True", "", "", ""})
                        f.ToolStripMenuItem31.DropDownItems("12345").PerformClick()
                        f.ToolStripMenuItem31.DropDownItems("12345").PerformClick()
                        Assert.Equal(1, f.LesFenetres.Count)
                        Assert.Equal("Interface connectée", Derniere_fenetre(f).TxtStatut.Text)
                        Assert.Contains("La fenêtre de cette carte est déjà ouverte.", Ui.Messages)
                    End Sub)
    End Sub

    ''' <summary>
    ''' A saved board holding address, port and password connects over the network straight from its
    ''' ToolStripMenuItem31 entry.
    ''' </summary>
    <Fact>
    Public Sub Carte_enregistree_reseau_s_ouvre_avec_son_adresse()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Demarrer(dossier)
                        Dim f As Form1 = Demarrer_avec(dossier, {"67890", "False", "127.0.0.1", "5100", "secret"})
                        f.ToolStripMenuItem31.DropDownItems("67890").PerformClick()
                        Assert.Equal(Drawing.Color.Green, Derniere_fenetre(f).statutserveur.BackColor)
                        Assert.Equal("67890", Derniere_fenetre(f).Aff_Num_serie.Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' ToolStripMenuItemNouveau opens a simulated window titled "Carte Simulée 1". That window's
    ''' F_ToolStripMenuItem must list the local window opened afterwards. Choosing the simulated
    ''' window in ToolStripMenuItem17 restores it from minimized to normal.
    ''' </summary>
    <Fact>
    Public Sub Fenetre_simulee_et_liste_des_fenetres()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        f.ToolStripMenuItemNouveau.PerformClick()
                        Dim simulee As Interface1 = Derniere_fenetre(f)
                        f.ToolStripMenuItem28.PerformClick()
                        Dim locale As Interface1 = Derniere_fenetre(f)
                        Assert.Equal("Carte Simulée 1", simulee.Titre)
                        Assert.Equal("Carte Simulée 1", simulee.Text)
                        Assert.Equal("Carte Locale", simulee.F_ToolStripMenuItem.DropDownItems(locale.Name).Text)
                        simulee.WindowState = FormWindowState.Minimized
                        f.ToolStripMenuItem17.DropDownItems(simulee.Name).PerformClick()
                        Assert.Equal(FormWindowState.Normal, simulee.WindowState)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Configuration MAN is tied to board 12345, and its input 1 is bound to a counter sensor. The
    ''' window must select MAN and follow live changes of the simulated board. It must also switch
    ''' output 2 from its own button. On Quitter it must leave LesFenetres and the window menu and
    ''' detach the board.
    ''' </summary>
    <Fact>
    Public Sub Fenetre_de_carte_suit_la_carte_commute_ses_sorties_et_se_ferme()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Demarrer(dossier)
                        f.DS_F1.Carte.AddCarteRow("12345", "MAN", False, "True", "", "", "")
                        ' L'entrée 1 compte : son capteur est du type des compteurs.
                        f.DS_F1.Capteur.AddCapteurRow("CPT", "Compteur", "NUM", "PUL", "", "", "", False, "", "")
                        ' Numero is matched as " 1", with a leading space, the form in which
                        ' Config rows store it.
                        Dim entree As DataRow = f.DS_F1.Config.Select("Id_Config='MAN' AND Type='Entree' AND Numero=' 1'")(0)
                        entree("Capteur") = "CPT"
                        entree("Activee") = True
                        f.ToolStripMenuItem28.PerformClick()
                        Dim w As Interface1 = Derniere_fenetre(f)
                        Assert.Equal("MAN", w.Config_selectionnee)
                        Assert.True(w.T_EL_valeur_CPT(1).Visible)
                        ' The counter is read before the board changes, so the check below
                        ' compares against one more than this start value rather than a fixed
                        ' number.
                        Dim compte As Double = Val(w.T_EL_valeur_CPT(1).Text)
                        ' Rewriting the description while the window is open changes the running
                        ' board. The first analog value becomes 640, and the second item of the
                        ' last list becomes 1, which the test expects to count once on input 1.
                        Acquisition.Tests.Dossier.Cartes(dossier, Carte_locale.Replace("500,120", "640,120").Replace(";1,0,", ";1,1,"))
                        ' Ui.Attendre reports whether the condition came true, which leaves the
                        ' window time to pick up the rewritten file.
                        Assert.True(Ui.Attendre(Function() w.T_EA_valeur_B(0).Text = "640"))
                        Assert.True(Ui.Attendre(Function() Val(w.T_EL_valeur_CPT(1).Text) = compte + 1))
                        w.Bouton_SL2.PerformClick()
                        Assert.True(w.la1018.outputs(2))
                        Assert.True(w.T_SL_valeur_CAL_Boo(2).Checked)
                        w.Quitter.PerformClick()
                        Assert.Equal(0, f.LesFenetres.Count)
                        Assert.Null(f.ToolStripMenuItem17.DropDownItems(w.Name))
                        ' Attached turning False shows the window released the simulated board
                        ' when it closed.
                        Assert.False(w.la1018.Attached)
                    End Sub)
    End Sub

End Class
