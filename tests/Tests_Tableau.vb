' Tests du tableau de bord (Tableau) et de ses pavés d'interface (InterfaceT), ouverts depuis le menu
' de la fenêtre principale.
Imports System.Reflection

''' <summary>
''' Exercises the dashboard window and its pane forms by driving them as a user would, each test
''' against a fresh data folder. Helpers open the dashboard through the main form's menu, re-read
''' the saved layout XML, simulate drops and modifier keys, and start the program with a simulated
''' card registered. Each test runs its body through Ui.Executer, builds its state with these
''' helpers and ends with Programme.Arreter. Assertions check both the live controls and the XML
''' file, so each action is also shown to be saved. Panes are looked up by key, such as "Pave1", in
''' the dashboard's table.
''' </summary>
Public Class Tests_Tableau

    ''' <summary>Ouvre le tableau depuis le menu "Tableau de bord" du programme démarré dans le dossier.</summary>
    Friend Shared Function Ouvrir(ByVal f As Form1) As Tableau
        ' The menu click creates or shows the form, and the instance is then fetched from the
        ' My.Forms default. Once the dashboard is closed, the next call therefore yields a new
        ' instance, which the first test checks with NotSame.
        f.ToolStripMenuItemModifierPavé.PerformClick()
        Return Global.Acquisition.My.MyProject.Forms.Tableau
    End Function

    Friend Shared Function Fichier(ByVal dossier As String) As String
        ' The file is re-read on every call, so each assertion sees what the last action wrote. It
        ' throws if the layout has not been written yet.
        Return File.ReadAllText(Path.Combine(dossier, "Acquisition_Tableau.xml"))
    End Function

    ''' <summary>Dépose l'identifiant d'une sortie sur l'étiquette d'un emplacement, comme le glisser.</summary>
    Friend Shared Sub Deposer(ByVal p As InterfaceT, ByVal emplacement As Label, ByVal sortie As String)
        ' Calls the private drop handler directly with a text payload, skipping a real
        ' drag-and-drop. The label is passed as sender so the handler knows which slot receives
        ' the output.
        Ui.Appeler(p, "Label_DragDrop", emplacement, New DragEventArgs(New DataObject(DataFormats.Text, sortie), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    ''' <summary>Tient ou relâche Ctrl et Maj, dans l'état du clavier que lit Windows Forms sous Mono.</summary>
    Friend Shared Sub Touches(ByVal ctrl As Boolean, ByVal maj As Boolean)
        ' Reaches through Mono's private XplatUI driver to its keyboard object and then to its
        ' key-state array. Modifier checks read this table rather than the physical keyboard.
        Dim pilote As Object = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetField("driver", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim clavier As Object = pilote.GetType().GetField("Keyboard", BindingFlags.Static Or BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pilote)
        Dim etats As Byte() = CType(clavier.GetType().GetField("key_state_table", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(clavier), Byte())
        ' &H11 and &H10 are the Windows virtual-key codes for Control and Shift. &H80, the high
        ' bit, marks a key as held, and 0 releases it.
        etats(&H11) = If(ctrl, CByte(&H80), CByte(0))
        etats(&H10) = If(maj, CByte(&H80), CByte(0))
    End Sub

    ''' <summary>Le programme démarré avec la carte 1234 enregistrée (verrouillée) et simulée.</summary>
    Friend Shared Function Demarrer_avec_carte(ByVal dossier As String) As Form1
        ' The card is registered in the folder before start so the program loads it at startup.
        Acquisition.Tests.Dossier.Cartes(dossier, "1234;InterfaceKit 8/8/8;;0;;1,2,3,4,5,6,7,8;0,0,0,0,0,0,0,0")
        Dim f As Form1 = Programme.Demarrer(dossier)
        ' Also adds the same serial to the running program's card table.
        f.DS_F1.Carte.AddCarteRow("1234", "INI", False, "True", "", "", "")
        Return f
    End Function

    ''' <summary>Déplie le pavé, y choisit la carte et laisse passer l'attente de sa fenêtre.</summary>
    Friend Shared Function Choisir_carte(ByVal f As Form1, ByVal p As InterfaceT) As Interface1
        ' A double click unfolds the pane, which exposes its serial list.
        Ui.Appeler(p, "OnDoubleClick", EventArgs.Empty)
        p.num_serie_liste.SelectedIndex = p.num_serie_liste.Items.IndexOf("1234")
        ' Invoking the check directly lets the test skip the wait that normally precedes opening
        ' the card window.
        Ui.Appeler(p, "Verifier_Demarrage")
        ' Takes the first entry of the main form's window list, the only window opened in these
        ' tests.
        Return CType(f.LesFenetres.GetByIndex(0), Interface1)
    End Function

    <Fact>
    Public Sub Le_tableau_s_ouvre_du_menu_sur_sa_disposition_par_defaut_puis_sur_celle_enregistree()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim t As Tableau = Ouvrir(f)
                        Assert.True(t.Visible)
                        ' Opening writes the default layout at once, so the file already names
                        ' Pave1.
                        Assert.Contains("<Id_Element>Pave1</Id_Element>", Fichier(dossier))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Assert.Same(t, p.MdiParent)
                        Assert.Equal(New System.Drawing.Point(20, 60), p.Location)
                        Assert.Equal("Pave 1", p.Nom_Objet.Text)
                        Assert.Equal("Marche", t.Objects_Bouton("Bouton1").Button1.Text)

                        ' The pane is moved before closing, so the second opening must restore
                        ' this position rather than the default (20,60).
                        p.Location = New System.Drawing.Point(300, 200)
                        t.Close()
                        Dim t2 As Tableau = Ouvrir(f)
                        Assert.NotSame(t, t2)
                        Assert.Equal(New System.Drawing.Point(300, 200), t2.Hashtable_Objet_Form_P("Pave1").Location)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Un_pave_se_deplie_ouvre_sa_carte_se_lie_se_copie_et_se_supprime()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Demarrer_avec_carte(dossier)
                        Dim t As Tableau = Ouvrir(f)
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")

                        Dim w As Interface1 = Choisir_carte(f, p)
                        ' This is the unfolded size. A second double click near the end folds the
                        ' pane back to 234×98.
                        Assert.Equal(New System.Drawing.Size(233, 375), p.Size)
                        Assert.Equal("1234", w.Aff_Num_serie.Text)
                        Assert.Equal(w.TxtStatut.Text, p.Status_Inter.Text)
                        Assert.True(p.Interface_connectee.Checked)
                        Assert.Contains("<num_serie>1234</num_serie>", Fichier(dossier))
                        ' A disabled Quitter means the pane is holding the card window.
                        Assert.False(w.Quitter.Enabled)
                        ' Le pavé qui choisit une autre carte lâche la sienne.
                        p.num_serie_liste.SelectedIndex = p.num_serie_liste.Items.IndexOf("")
                        Assert.True(w.Quitter.Enabled)
                        ' Relaunching for 1234 takes the card back, which disables Quitter again.
                        Ui.Appeler(p, "Lancer_Fenetre_Carte", "1234")
                        Assert.False(w.Quitter.Enabled)

                        Deposer(p, p.SL0_txt, "Bouton1_Sortie")
                        Assert.True(t.Objects_ALL_Lignes.ContainsKey("Pave1_SL0_Bouton1_Sortie"))
                        ' One link gives 5 shapes. The same count after deleting the copy shows
                        ' that the copy's drawn link is removed with it.
                        Assert.Equal(5, t.ShapeContainer1.Shapes.Count)
                        Assert.Contains("<SL0>Bouton1_Sortie</SL0>", Fichier(dossier))

                        p.T2ToolStripMenuItem.PerformClick()
                        Dim copie As InterfaceT = t.Hashtable_Objet_Form_P("Pave2")
                        ' The copy sits 10 pixels right and 10 pixels down from the original at
                        ' (20,60), and it keeps the link under its own key.
                        Assert.Equal(New System.Drawing.Point(30, 70), copie.Location)
                        Assert.True(t.Objects_ALL_Lignes.ContainsKey("Pave2_SL0_Bouton1_Sortie"))

                        copie.T3ToolStripMenuItem.PerformClick()
                        ' Deleting the copy disposes it and removes it from both the table and the
                        ' file.
                        Assert.True(copie.IsDisposed)
                        Assert.False(t.Hashtable_Objet_Form_P.ContainsKey("Pave2"))
                        Assert.Equal(5, t.ShapeContainer1.Shapes.Count)
                        Assert.DoesNotContain("Pave2", Fichier(dossier))

                        Ui.Appeler(p, "OnDoubleClick", EventArgs.Empty)
                        Assert.Equal(New System.Drawing.Size(234, 98), p.Size)
                        ' Le tableau fermé, ses pavés lâchent leur carte.
                        t.Close()
                        ' Closing the dashboard releases the card again, so Quitter is re-enabled.
                        Assert.True(w.Quitter.Enabled)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Bouger_la_souris_sur_un_pave_ne_le_copie_pas()
        Ui.Executer(Sub()
                        Dim t As Tableau = Ouvrir(Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau()))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        ' A move with no button held must not create a copy, so the count stays at
                        ' 1.
                        Ui.Appeler(p, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
                        Assert.Equal(1, t.Hashtable_Objet_Form_P.Count)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Fermer_le_programme_garde_les_paves_enregistres()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim t As Tableau = Ouvrir(f)
                        ' The click closes the program. The dashboard's disposal is awaited by
                        ' polling rather than assumed to be immediate.
                        f.ToolStripMenuItem29.PerformClick()
                        Assert.True(Ui.Attendre(Function() t.IsDisposed))
                        Assert.Contains("Pave1", Fichier(dossier))
                        ' A second start on the same folder reloads exactly one pane from the
                        ' saved file.
                        Assert.Equal(1, Ouvrir(Programme.Demarrer(dossier)).Hashtable_Objet_Form_P.Count)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Glisser_un_pave_le_deplace_enregistre_sa_position_et_retrace_ses_fils()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim t As Tableau = Ouvrir(Programme.Demarrer(dossier))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Deposer(p, p.SL0_txt, "Bouton1_Sortie")
                        ' Down at (100,60) and up at (140,90) is a drag of (40,30), which takes
                        ' the pane from (20,60) to (60,90). The events go to the pane's shape
                        ' container.
                        Ui.Appeler(p.ShapeContainer1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 60, 0))
                        Ui.Appeler(p.ShapeContainer1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 140, 90, 0))
                        Ui.Appeler(p.ShapeContainer1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 140, 90, 0))
                        Assert.Equal(New System.Drawing.Point(60, 90), p.Location)
                        Assert.Contains("<Pos_X>60</Pos_X>", Fichier(dossier))
                        Assert.Contains("<Pos_Y>90</Pos_Y>", Fichier(dossier))
                        ' The link's start point is recomputed after the move.
                        Assert.Equal(New System.Drawing.Point(75, 92), t.Objects_ALL_Lignes("Pave1_SL0_Bouton1_Sortie").Ligne_dep.StartPoint)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Un_emplacement_refuse_une_sortie_qui_n_est_pas_logique()
        Ui.Executer(Sub()
                        Dim t As Tableau = Ouvrir(Programme.Demarrer(Acquisition.Tests.Dossier.Nouveau()))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        ' Pave1_EA0 is refused with a message and the slot stays empty, while
                        ' Pave1_EL4 is accepted.
                        Deposer(p, p.SL1_txt, "Pave1_EA0")
                        Assert.Equal("", p.SL1_txt.Text)
                        Assert.Contains("Cette sortie ne peut pas commander une sortie de la carte.", Ui.Messages)
                        Deposer(p, p.SL1_txt, "Pave1_EL4")
                        Assert.Equal("Pave1_EL4", p.SL1_txt.Text)
                        Programme.Arreter()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Ctrl_Maj_clic_delie_un_emplacement_et_efface_son_fil()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim t As Tableau = Ouvrir(Programme.Demarrer(dossier))
                        Dim p As InterfaceT = t.Hashtable_Objet_Form_P("Pave1")
                        Deposer(p, p.SL0_txt, "Bouton1_Sortie")
                        ' Holding Ctrl and Shift during the click selects unlinking rather than a
                        ' plain click.
                        Touches(True, True)
                        ' The Finally block releases both keys even if the click throws, so held
                        ' modifiers in the shared key table cannot leak into later tests.
                        Try
                            Ui.Appeler(p, "Label_MouseClick", p.SL0_txt, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                        Finally
                            Touches(False, False)
                        End Try
                        Assert.Equal("", p.SL0_txt.Text)
                        ' Unlinking clears the link from the table, the canvas and the saved file.
                        Assert.Empty(t.Objects_ALL_Lignes)
                        Assert.Equal(0, t.ShapeContainer1.Shapes.Count)
                        Assert.DoesNotContain("Bouton1_Sortie", Fichier(dossier))
                        Programme.Arreter()
                    End Sub)
    End Sub

End Class
