Imports Microsoft.Win32

''' <summary>
''' Exercise the main window's menus: quitting with a card window open, switching the interface
''' language, the About and library-version messages, and the always-on-top toggle. Outcomes are
''' read from form state, from Ui.Messages and from the current user's registry key where the
''' language is stored.
''' </summary>
Public Class Tests_Fenetre_principale

    <Fact>
    Public Sub Quitter_envoie_la_fin_puis_ferme_les_cartes_et_la_fenetre()
        Ui.Executer(Sub()
                        Dim dossier As String = Nothing
                        Dim f As Form1 = Tests_Cartes.Demarrer(dossier)
                        ' Opens a card window, so quitting has a card to release.
                        f.ToolStripMenuItem28.PerformClick()
                        Dim w As Interface1 = Tests_Cartes.Derniere_fenetre(f)
                        ' Quitting hides the main window first and disposes it only later, hence
                        ' the polling with Ui.Attendre; by then the card window is disposed and
                        ' its la1018 object detached.
                        f.ToolStripMenuItem29.PerformClick()
                        Assert.False(f.Visible)
                        Assert.False(f.IsDisposed)
                        Assert.True(Ui.Attendre(Function() f.IsDisposed))
                        Assert.True(w.IsDisposed)
                        Assert.False(w.la1018.Attached)
                    End Sub)
    End Sub

    <Fact>
    Public Sub La_langue_choisie_change_les_menus_est_enregistree_et_reprise_au_demarrage()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Try
                            ' The language choice relabels the menus at once and stores English
                            ' under LANGUE in the key at key_reg_path.
                            f.Anglais_ToolStripMenuItem.PerformClick()
                            Assert.Equal("&Connection", f.ToolStripMenuItem1.Text)
                            Assert.Equal("English", Registry.CurrentUser.OpenSubKey(f.key_reg_path).GetValue("LANGUE"))
                            ' A second start must read the stored language back, for the menus and
                            ' for the help file as well.
                            Dim g As Form1 = Programme.Demarrer(dossier)
                            Assert.Equal("&Connection", g.ToolStripMenuItem1.Text)
                            Assert.EndsWith("English.chm", g.HelpProvider1.HelpNamespace)
                            Dim journal As New Form3
                            journal.Show()
                            g.ToolStripMenuItem36.PerformClick()
                            ' ToolStripMenuItem36 is clicked with a Form3 open, and the traduc
                            ' resources must then give the English Board text.
                            Assert.Equal("Board ", Form1.Textes_ressources("traduc", 13)(13))
                            g.Espagnol_ToolStripMenuItem.PerformClick()
                            Assert.Equal("&Connexion", g.ToolStripMenuItem1.Text)
                        Finally
                            ' The Finally puts French back through the default Form1 instance even
                            ' when an assertion fails, so the stored English choice does not carry
                            ' over into other tests.
                            Global.Acquisition.My.MyProject.Forms.Form1.Francais_ToolStripMenuItem.PerformClick()
                        End Try
                        Assert.Equal("Français", Registry.CurrentUser.OpenSubKey("Software\Acquisition").GetValue("LANGUE"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub A_propos_version_Phidget_et_premier_plan()
        Ui.Executer(Sub()
                        Dim f As Form1 = Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau())
                        f.ToolStripMenuItem11.PerformClick()
                        f.ToolStripMenuItem12.PerformClick()
                        ' The first message is the About text with version and date, the second
                        ' the Phidget library version.
                        Assert.StartsWith("Acquisition" & vbCrLf & "Version ", Ui.Messages(0))
                        Assert.Contains("Date : ", Ui.Messages(0))
                        Assert.Equal(Phidgets.Phidget.LibraryVersion, Ui.Messages(1))
                        f.ToolStripMenuItem30.PerformClick()
                        ' Each click flips TopMost, and the menu item turns GreenYellow while it
                        ' is on.
                        Assert.True(f.TopMost)
                        Assert.Equal(Drawing.Color.GreenYellow, f.ToolStripMenuItem30.BackColor)
                        f.ToolStripMenuItem30.PerformClick()
                        Assert.False(f.TopMost)
                    End Sub)
    End Sub

End Class
