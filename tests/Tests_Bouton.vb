' Tests des boutons de sortie (Bouton) du tableau de bord, ouvert depuis le menu de la fenêtre
' principale.
Public Class Tests_Bouton

    ''' <summary>
    ''' The test first links "Bouton1_Sortie" to the SL2 slot of Pave1 and picks the board for that
    ''' pave. After that, each toggle of Button1 must flip both the Sortie checkbox and output 2 of
    ''' that board. In pulse mode, a click turns the output on and arms Duree_Impulsion_Timer with
    ''' the 200 set as duration; one Tick turns both the checkbox and the output off again.
    ''' </summary>
    <Fact>
    Public Sub Un_bouton_commute_ou_pulse_sa_sortie_et_la_sortie_de_carte_liee_suit()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Tests_Tableau.Demarrer_avec_carte(dossier)
                        Dim t As Tableau = Tests_Tableau.Ouvrir(f)
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Dim w As Interface1 = Tests_Tableau.Choisir_carte(f, p)
                        Dim b As Bouton = t.Objects_Bouton("Bouton1")
                        Tests_Tableau.Deposer(p, p.SL2_txt, "Bouton1_Sortie")

                        b.Button1.PerformClick()
                        Assert.True(b.Sortie.Checked)
                        Assert.True(w.la1018.outputs(2))
                        b.Button1.PerformClick()
                        Assert.False(w.la1018.outputs(2))

                        b.Impulsion.Checked = True
                        b.Duree_Impulsion_set.Value = 200
                        b.Button1.PerformClick()
                        Assert.True(w.la1018.outputs(2))
                        Assert.True(b.Duree_Impulsion_Timer.Enabled)
                        Assert.Equal(200, b.Duree_Impulsion_Timer.Interval)
                        ' Tick is raised directly through Ui.Appeler instead of waiting 200 ms, so
                        ' the result does not depend on real timing.
                        Ui.Appeler(b, "Duree_Impulsion_Timer_Tick", b.Duree_Impulsion_Timer, EventArgs.Empty)
                        Assert.False(b.Sortie.Checked)
                        Assert.False(w.la1018.outputs(2))
                        Programme.Arreter()
                    End Sub)
    End Sub

    ''' <summary>
    ''' The copy made from Bouton1's T2 menu item must take the name Bouton2 and keep the "Marche"
    ''' caption. It must also register its own Bouton2_Sortie in Hashtable_Sorties_P and be written
    ''' to the saved file at once, without any explicit save.
    ''' </summary>
    <Fact>
    Public Sub La_copie_prend_le_nom_libre_suivant_dix_pixels_a_cote_et_s_enregistre()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim t As Tableau = Tests_Tableau.Ouvrir(Programme.Demarrer(dossier))
                        t.Objects_Bouton("Bouton1").T2ToolStripMenuItem.PerformClick()
                        Dim copie As Bouton = t.Objects_Bouton("Bouton2")
                        ' The expected point (130, 20) is the spot ten pixels beside the original
                        ' that the test name describes, for the default layout of a new folder.
                        Assert.Equal(New System.Drawing.Point(130, 20), copie.Location)
                        Assert.Equal("Marche", copie.Button1.Text)
                        Assert.True(t.Hashtable_Sorties_P.ContainsKey("Bouton2_Sortie"))
                        Assert.Contains("<Id_Element>Bouton2</Id_Element>", Tests_Tableau.Fichier(dossier))
                        Programme.Arreter()
                    End Sub)
    End Sub

    ''' <summary>
    ''' Deleting through T3 must dispose the button and remove every trace of its output. That
    ''' covers the Hashtable_Sorties_P entry, the Sorties row in DataSet51, the text dropped into
    ''' SL0 of Pave1, the drawn line, and every mention of Bouton1 in the saved file.
    ''' </summary>
    <Fact>
    Public Sub La_suppression_retire_la_sortie_ses_liens_et_sa_ligne()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim t As Tableau = Tests_Tableau.Ouvrir(Programme.Demarrer(dossier))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Dim b As Bouton = t.Objects_Bouton("Bouton1")
                        ' The drop creates the link and its line first, so the later empty checks
                        ' prove removal rather than mere absence.
                        Tests_Tableau.Deposer(p, p.SL0_txt, "Bouton1_Sortie")
                        b.T3ToolStripMenuItem.PerformClick()
                        Assert.True(b.IsDisposed)
                        Assert.False(t.Hashtable_Sorties_P.ContainsKey("Bouton1_Sortie"))
                        Assert.Null(t.DataSet51.Sorties.FindById_Sortie("Bouton1_Sortie"))
                        Assert.Equal("", p.SL0_txt.Text)
                        Assert.Empty(t.Objects_ALL_Lignes)
                        Assert.DoesNotContain("Bouton1", Tests_Tableau.Fichier(dossier))
                        Programme.Arreter()
                    End Sub)
    End Sub

    ''' <summary>
    ''' Two wires from the same output are dropped on SL0 and SL1. With Ctrl and Shift held, a left
    ''' click on Button1 must clear both slots and all lines while leaving the button itself alive.
    ''' </summary>
    <Fact>
    Public Sub Ctrl_Maj_clic_retire_tous_les_fils_du_bouton()
        Ui.Executer(Sub()
                        Dim t As Tableau = Tests_Tableau.Ouvrir(Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau()))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Dim b As Bouton = t.Objects_Bouton("Bouton1")
                        Tests_Tableau.Deposer(p, p.SL0_txt, "Bouton1_Sortie")
                        Tests_Tableau.Deposer(p, p.SL1_txt, "Bouton1_Sortie")
                        Tests_Tableau.Touches(True, True)
                        ' Finally releases the simulated keys even when the click throws, so no
                        ' later test runs with Ctrl and Shift still held.
                        Try
                            Ui.Appeler(b, "Button1_MouseClick", b.Button1, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                        Finally
                            Tests_Tableau.Touches(False, False)
                        End Try
                        Assert.Equal("", p.SL0_txt.Text)
                        Assert.Equal("", p.SL1_txt.Text)
                        Assert.Empty(t.Objects_ALL_Lignes)
                        Assert.False(b.IsDisposed)
                        Programme.Arreter()
                    End Sub)
    End Sub

    ''' <summary>
    ''' A press followed by a click counts as a single click and must leave the compact 70 by 24
    ''' size. A double click on the button unfolds it to 160 by 142 and enables Lib_Text. A double
    ''' click on Nom_Objet folds it back to 70 by 24.
    ''' </summary>
    <Fact>
    Public Sub Le_double_clic_deplie_et_replie_le_bouton_un_clic_ne_fait_que_commuter()
        Ui.Executer(Sub()
                        Dim t As Tableau = Tests_Tableau.Ouvrir(Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau()))
                        Dim b As Bouton = t.Objects_Bouton("Bouton1")
                        Ui.Appeler(b.Button1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                        b.Button1.PerformClick()
                        Assert.Equal(New System.Drawing.Size(70, 24), b.Size)
                        Ui.Appeler(b, "OnDoubleClick", EventArgs.Empty)
                        Assert.Equal(New System.Drawing.Size(160, 142), b.Size)
                        Assert.True(b.Lib_Text.Enabled)
                        Ui.Appeler(b.Nom_Objet, "OnDoubleClick", EventArgs.Empty)
                        Assert.Equal(New System.Drawing.Size(70, 24), b.Size)
                        Programme.Arreter()
                    End Sub)
    End Sub

    ''' <summary>
    ''' Each change must reach the file immediately, before any close. Reopening the dashboard from
    ''' the same Form1 after t.Close must then restore both the moved location and the edited
    ''' caption.
    ''' </summary>
    <Fact>
    Public Sub Sa_position_et_son_texte_reviennent_a_la_reouverture()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim t As Tableau = Tests_Tableau.Ouvrir(f)
                        Dim b As Bouton = t.Objects_Bouton("Bouton1")
                        ' The button is unfolded first because, as the previous test shows, that
                        ' is what enables Lib_Text for editing.
                        Ui.Appeler(b, "OnDoubleClick", EventArgs.Empty)
                        ' The text typed into Lib_Text is expected back as Button1's caption after
                        ' reopening.
                        b.Lib_Text.Text = "Pompe A"
                        Assert.Contains(">Pompe A<", Tests_Tableau.Fichier(dossier))
                        b.Location = New System.Drawing.Point(200, 150)
                        Assert.Contains("<Pos_X>200</Pos_X>", Tests_Tableau.Fichier(dossier))
                        t.Close()
                        Dim rouvert As Bouton = Tests_Tableau.Ouvrir(f).Objects_Bouton("Bouton1")
                        Assert.Equal(New System.Drawing.Point(200, 150), rouvert.Location)
                        Assert.Equal("Pompe A", rouvert.Button1.Text)
                        Programme.Arreter()
                    End Sub)
    End Sub

End Class
