Partial Class InterfaceT
    Inherits System.Windows.Forms.Form

    Private bsx As Point
    Private bsy As Point
    Private bsz As Integer
    Private bta As Integer

    Dim btk As Boolean
    Dim btl As Boolean
    Dim btm() As BindingSource
    Dim btn As Boolean
    Dim btu() As String
    Dim btv As Tableau
    Dim btw As Boolean

    ' Noms et textes employés plus bas. Ceux dont un travail du pavé a besoin sont pris des noms du
    ' programme : les contrôles d'un emplacement (SL0, SL0_set, SL0_txt), la colonne du numéro de
    ' série des cartes, les colonnes de la table des sorties, la liaison des identifiants de sortie
    ' et le type de donnée logique. Les autres ne sont pas connus et restent vides.
    Private ReadOnly Prefixe_SL As String = NameOf(SL0).Substring(0, 2)
    Private ReadOnly Suffixe_Set As String = NameOf(SL0_set).Substring(NameOf(SL0).Length)
    Private ReadOnly Suffixe_Txt As String = NameOf(SL0_txt).Substring(NameOf(SL0).Length)
    Private ReadOnly Separateur_Id As String = My.Resources.OutputIDGlue
    Private ReadOnly Colonne_Num_Serie As String = NameOf(Dataset1.CarteRow.Num_serie)
    Private ReadOnly Colonne_Sortie_Aff As String = NameOf(DataSet5.SortiesRow.Id_Sortie_Aff)
    Private ReadOnly Colonne_Id_Sortie As String = NameOf(DataSet5.SortiesRow.Id_Sortie)
    Private ReadOnly Type_Logique As String = My.Resources.VFData
    Private ReadOnly Propriete_Text As String = NameOf(Label.Text)
    Private ReadOnly Propriete_BackColor As String = NameOf(Label.BackColor)
    Private ReadOnly Propriete_Checked As String = NameOf(CheckBox.Checked)
    Private ReadOnly Suffixe_Etiquette As String = String.Empty
    Private ReadOnly cbw As String = String.Empty
    Private ReadOnly cbx As String = String.Empty
    Private ReadOnly cby As String = String.Empty
    Private ReadOnly Separateur_Titre As String = String.Empty

    Private Sub Effacer_Ligne(ByVal ligne As String)

        ' Mise_a_jour_en_cours stays True until the end so that Combo_SelectedValueChanged ignores the changes made
        ' here.
        Mise_a_jour_en_cours = True

        Dim etiquettes As SortedList(Of String, Label)
        etiquettes = New SortedList(Of String, Label)

        For Each element As KeyValuePair(Of String, Tableau.structure_Liaisons) In objCAO.Hashtable_Liaisons_P

            If element.Value.Id_Sortie = Name & ligne Then
                Dim etiquette As Label
                etiquette = CType(element.Value.La_Form_Entree.Controls.Item(element.Value.Id_Entree & Suffixe_Txt), Label)
                ' Labels are gathered first and cleared afterwards. A duplicate Nom_Objet_Sortie key would make
                ' Add throw.
                etiquettes.Add(element.Value.Nom_Objet_Sortie, etiquette)
            End If

        Next

        For Each paire As KeyValuePair(Of String, Label) In etiquettes
            paire.Value.Text = String.Empty
        Next

        My.Forms.Form1.DataSet41.AcceptChanges()
        My.Forms.Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

Repeat:

        For Each trace As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In objCAO.Objects_ALL_Lignes

            If trace.Value.Nom_cont = Name Then
                If trace.Value.Id_Event = ligne Then
                    ' Removing from Objects_ALL_Lignes inside its own For Each invalidates the enumerator, so
                    ' after each removal the scan restarts from the top. It ends only when no
                    ' trace of this panel and row is left.
                    objCAO.Objects_ALL_Lignes(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event).Ligne_dep.Dispose()
                    objCAO.Objects_ALL_Lignes(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event).Ligne_fil_1.Dispose()
                    objCAO.Objects_ALL_Lignes(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event).Ligne_fil_2.Dispose()
                    objCAO.Objects_ALL_Lignes(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event).Ligne_fil_3.Dispose()
                    objCAO.Objects_ALL_Lignes(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event).Ligne_fil_com.Dispose()
                    objCAO.Objects_ALL_Lignes.Remove(trace.Value.Id_Form & Separateur_Id & trace.Value.Id_Ligne & Separateur_Id & trace.Value.Nom_cont & Separateur_Id & trace.Value.Id_Event)
                    GoTo Repeat
                End If
            End If

        Next

        objCAO.Refresh()

        Mise_a_jour_en_cours = False

    End Sub
    Private Sub InterfaceT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, ShapeContainer1.DoubleClick, TestToolStripMenuItem.Click
        Static bub As Short = 0

        ' Deplie is the expanded state. Expanding fills the card list, with a blank first entry, and
        ' binds the eight slot combos; collapsing unbinds them.
        If Deplie = False Then

            Deplie = True

            Mise_a_jour_en_cours = True

            num_serie_liste.Enabled = True

            num_serie_liste.Items.Clear()
            num_serie_liste.Items.Add(String.Empty)

            For Each ligne As System.Data.DataRow In My.Forms.Form1.DS_F1.Carte.Rows
                num_serie_liste.Items.Add(ligne.Item(Colonne_Num_Serie))
            Next

            Dim index As Integer
            index = 0
            For index = 0 To 7
                Dim combo As ComboBox = CType(Controls.Item(Prefixe_SL & index.ToString() & Suffixe_Set), System.Windows.Forms.ComboBox)
                ' Each combo gets its own BindingSource. Combos sharing one source would share one
                ' current position, so choosing in one slot would move all eight.
                Sources_Liaison(index) = New BindingSource
                Sources_Liaison(index).DataSource = objCAO.DataSet51.Sorties
                combo.DataSource = Sources_Liaison(index)
                combo.DisplayMember = Colonne_Sortie_Aff
                combo.ValueMember = Colonne_Id_Sortie
                Sources_Liaison(index).RaiseListChangedEvents = False
                combo.SelectedValue = Controls.Item(Prefixe_SL & index.ToString() & Suffixe_Txt).Text
            Next

            Mise_a_jour_en_cours = False

            Width = Taille_X_G
            Height = Taille_Y_G
            Focus()

        Else

            Deplie = False

            Width = Taille_X_P
            Height = Taille_Y_P

            num_serie_liste.Enabled = False

            Dim index As Integer
            index = 0
            For index = 0 To 7
                Dim combo As ComboBox = CType(Controls.Item(Prefixe_SL & index.ToString() & Suffixe_Set), System.Windows.Forms.ComboBox)
                combo.DataSource = Nothing
            Next

            objCAO.Refresh()

        End If

    End Sub
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EA0_txt.MouseDown, EA1_txt.MouseDown, EA2_txt.MouseDown, EA3_txt.MouseDown, EA4_txt.MouseDown, EA5_txt.MouseDown, EA6_txt.MouseDown, EA7_txt.MouseDown, ET0_txt.MouseDown, ET1_txt.MouseDown, ET2_txt.MouseDown, ET3_txt.MouseDown, ET4_txt.MouseDown, ET5_txt.MouseDown, ET6_txt.MouseDown, ET7_txt.MouseDown, EL0_txt.MouseDown, EL1_txt.MouseDown, EL2_txt.MouseDown, EL3_txt.MouseDown, EL4_txt.MouseDown, EL5_txt.MouseDown, EL6_txt.MouseDown, EL7_txt.MouseDown

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        ' Ctrl alone starts a drag; Ctrl+Shift is kept for clearing a slot by click or double
        ' click.
        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        ' The payload is this form's name, Separateur_Id, then the first three characters of the label name,
        ' which identify the slot.
        sender.DoDragDrop(Name & Separateur_Id & sender.Name.ToString.Substring(0, 3), DragDropEffects.Copy Or DragDropEffects.Move)

    End Sub
    ''' <summary>
    ''' Un appui gauche sur le fond du pavé commence un déplacement : la position du curseur et celle
    ''' du pavé sont notées, les mouvements qui suivent portent le pavé.
    ''' </summary>
    Private Sub InterfaceT_Debut_Deplacement(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, ShapeContainer1.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        Position_Souris = PointToScreen(New Point(e.X, e.Y))
        Position_Forme = Location
        Deplacement_en_cours = True
    End Sub
    Private Sub InterfaceT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, ShapeContainer1.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Not Deplacement_en_cours Then Exit Sub

        Position_Souris = Nothing
        Position_Forme = Nothing
        tracefil()

        Deplacement_en_cours = False
    End Sub
    Private Sub InterfaceT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, ShapeContainer1.MouseMove

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not Deplacement_en_cours Then Exit Sub

        Dim pointEcran As Point = PointToScreen(New Point(e.X, e.Y))

        ' New position is the form's start location plus how far the cursor moved. Example: start
        ' (100,50), press point (300,200), cursor now (310,205) gives (110,55).
        Dim posX As Long = Position_Forme.X + pointEcran.X - Position_Souris.X
        Dim posY As Long = Position_Forme.Y + pointEcran.Y - Position_Souris.Y

        ' Within objCAO.Valeur_magnetique of the left or top edge the form snaps to it; holding Alt
        ' turns snapping off.
        If Not My.Computer.Keyboard.AltKeyDown Then
            If Math.Abs(posX) < objCAO.Valeur_magnetique Then posX = 0
            If Math.Abs(posY) < objCAO.Valeur_magnetique Then posY = 0
        End If
        ' Keeps the form from passing the right and bottom edges of the primary screen's working
        ' area.
        If posX + objCAO.Valeur_magnetique > Screen.PrimaryScreen.WorkingArea.Width - Width Then posX = Screen.PrimaryScreen.WorkingArea.Width - Width
        If posY + objCAO.Valeur_magnetique > Screen.PrimaryScreen.WorkingArea.Height - Height Then posY = Screen.PrimaryScreen.WorkingArea.Height - Height

        Left = posX
        Top = posY

    End Sub
    Private Sub Label_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SL0_txt.MouseClick, SL1_txt.MouseClick, SL2_txt.MouseClick, SL3_txt.MouseClick, SL4_txt.MouseClick, SL5_txt.MouseClick, SL6_txt.MouseClick, SL7_txt.MouseClick
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If Not My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        Dim prefixe As String = Mid(sender.Name.ToString(), 1, 3)

        Controls.Item(prefixe.ToString & Suffixe_Txt).Text = String.Empty
        CType(Controls.Item(prefixe.ToString & Suffixe_Set), System.Windows.Forms.ComboBox).SelectedIndex = -1

    End Sub
    Private Sub Label_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If Not My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        ' A double click also raises MouseClick first, so the slot label is already cleared by
        ' then; this also removes the slot's traces.
        Effacer_Ligne(Separateur_Id & Mid(sender.Name.ToString(), 1, 3))

    End Sub
    Private Sub Label_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SL0_txt.DragEnter, SL1_txt.DragEnter, SL2_txt.DragEnter, SL3_txt.DragEnter, SL4_txt.DragEnter, SL5_txt.DragEnter, SL6_txt.DragEnter, SL7_txt.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub Label_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SL0_txt.DragDrop, SL1_txt.DragDrop, SL2_txt.DragDrop, SL3_txt.DragDrop, SL4_txt.DragDrop, SL5_txt.DragDrop, SL6_txt.DragDrop, SL7_txt.DragDrop
        Dim prefixe As String = Mid(sender.Name.ToString(), 1, 3)

        If objCAO.Hashtable_Sorties_P.IndexOfKey(e.Data.GetData(DataFormats.Text & String.Empty)) > -1 Then
            ' Only variables whose Type_data equals Type_Logique may fill a slot.
            If objCAO.Hashtable_Sorties_P.Item(e.Data.GetData(DataFormats.Text)).Type_data <> Type_Logique Then
                MsgBox(Tableau_Textes(1))
            Else
                Controls.Item(prefixe.ToString & Suffixe_Txt).Text = e.Data.GetData(DataFormats.Text).ToString
            End If
        Else
            MsgBox(Tableau_Textes(2) & cbw)
            MsgBox(sender.Name + cbx + e.Data.GetData(DataFormats.Text))
        End If
    End Sub
    Private Sub Carte_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_serie_liste.SelectedIndexChanged

        If Not objCAO.mode_edition Then Exit Sub

        ' Once a non-empty card is chosen, the timer polls the start-up after 300 ms, then every
        ' 500 ms; an empty choice resets the status and unchecks the switch. The layout is saved in
        ' both cases.
        Lacher_Fenetre_Carte()
        If num_serie_liste.Text <> String.Empty Then

            Lancer_Fenetre_Carte(num_serie_liste.Text)

            objCAO.chargement_Interface(num_serie_liste.Text)

            Sequenceur.Interval = 300
            Sequenceur.Start()

        Else
            Status_Inter.Text = Tableau_Textes(4)
            Status_Inter.ForeColor = Color.White
            Status_Inter.BackColor = Color.Transparent
            Interface_connectee.Checked = False
        End If

        My.Forms.Form1.DataSet41.AcceptChanges()
        My.Forms.Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

    End Sub
    ''' <summary>
    ''' Lâche la fenêtre de la carte choisie avant : le statut et la case ne la suivent plus, et
    ''' son Quitter revient, comme quand l'automate lâche ses cartes.
    ''' </summary>
    Private Sub Lacher_Fenetre_Carte()
        Status_Inter.DataBindings.Clear()
        Interface_connectee.DataBindings.Clear()
        If form_interface1 IsNot Nothing Then
            form_interface1.Quitter.Enabled = True
            form_interface1.automate = False
        End If
        form_interface1 = Nothing
    End Sub
    Private Sub Verifier_Demarrage() Handles Sequenceur.Tick
        If démarrée(num_serie_liste.Text) Then
            ' The timer stops once the window is found. Otherwise it polls again every 500 ms.
            form_interface1.nbre_ouverture_automate = form_interface1.nbre_ouverture_automate + 1
            ' Fenetre_lancee is set only when Lancer_Fenetre_Carte launched the window, so ouvert_par_automate marks windows
            ' opened from this panel.
            If Fenetre_lancee Then
                form_interface1.ouvert_par_automate = True
                Fenetre_lancee = False
            End If
            Sequenceur.Stop()
            MdiParent.Focus()
        Else
            Sequenceur.Interval = 500
            Sequenceur.Start()
        End If
    End Sub
    Friend Sub Lancer_Fenetre_Carte(ByVal num_de_serie As String)
        If Not démarrée(num_de_serie) Then
            ' The window is launched only for a card present in the card table that has a value in
            ' Colonne_Num_Serie; otherwise the timer stops.
            If liste_carte(num_de_serie) Then
                If Not My.Forms.Form1.DS_F1.Carte.FindByNum_serie(num_de_serie).IsNull(Colonne_Num_Serie) Then
                    Dim ligne As DataRow = My.Forms.Form1.DS_F1.Carte.FindByNum_serie(num_de_serie)
                    My.Forms.Form1.Connecter_carte(ligne.Item(Colonne_Num_Serie), EventArgs.Empty)
                    Fenetre_lancee = True
                Else
                    MsgBox(Tableau_Textes(2) & cby)
                    Sequenceur.Stop()
                End If
            Else
                Sequenceur.Stop()
                Status_Inter.Text = Tableau_Textes(3)
                Status_Inter.BackColor = Color.Red
            End If
        End If
    End Sub
    Public Function démarrée(ByVal num_de_serie As String) As Boolean

        For Each formulaire As System.Windows.Forms.Form In My.Forms.Form1.LesFenetres.GetValueList
            ' Matches either the exact serial or the trimmed text after the first Separateur_Titre in the
            ' window's Propriete_Text property. Mid is 1-based and IndexOf is 0-based, so "+ 2" starts just
            ' past the separator: with the separator at index 1, Mid starts at character 3. If Separateur_Titre
            ' is absent, IndexOf is -1 and the whole text is compared.
            If num_de_serie = CallByName(My.Forms.Form1.LesFenetres(formulaire.Name).Aff_Num_serie, Propriete_Text, CallType.Get) Or _
            (Trim(num_de_serie) = Trim(Mid(CStr(CallByName(My.Forms.Form1.LesFenetres(formulaire.Name), Propriete_Text, CallType.Get)), 2 + CallByName(My.Forms.Form1.LesFenetres(formulaire.Name), Propriete_Text, CallType.Get).ToString.IndexOf(Separateur_Titre)))) Then
                form_interface1 = CType(My.Forms.Form1.LesFenetres(formulaire.Name), Interface1)
                form_interface1.automate = True
                form_interface1.Quitter.Enabled = False
                ' Bindings are cleared before adding, because binding the same property twice
                ' throws. DataSourceUpdateMode.Never keeps the link one-way, from the interface
                ' window to this panel.
                Status_Inter.DataBindings.Clear()
                Status_Inter.DataBindings.Add(New Binding(Propriete_Text, form_interface1.TxtStatut, Propriete_Text, True, DataSourceUpdateMode.Never))
                Status_Inter.DataBindings.Add(New Binding(Propriete_BackColor, form_interface1.TxtStatut, Propriete_BackColor, True, DataSourceUpdateMode.Never))
                Interface_connectee.DataBindings.Clear()
                Nom_Interface1.Text = form_interface1.Name
                Interface_connectee.DataBindings.Add(New Binding(Propriete_Checked, form_interface1.interface1_connectee, Propriete_Checked, True, DataSourceUpdateMode.Never))
                Return True
            End If
        Next

        Return False

    End Function
    Public Function liste_carte(ByVal num_de_serie As String) As Boolean

        For Each DR As Dataset1.CarteRow In My.Forms.Form1.DS_F1.Carte
            If num_de_serie = DR.Item(Colonne_Num_Serie) Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Sub Combo_SelectedValueChanged(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs)

        If Not objCAO.mode_edition Then Exit Sub
        If Mise_a_jour_en_cours Then Exit Sub

        ' Slot text is copied only on a real user choice: not while Mise_a_jour_en_cours is set and not when the
        ' selection is empty.
        If sender.SelectedValue Is Nothing Then Exit Sub

        Controls.Item(sender.Name & Suffixe_Etiquette).Text = sender.SelectedValue.ToString

    End Sub
    Private Sub Combo_DropDown(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs)
        Dim source As BindingSource

        Mise_a_jour_en_cours = True

        ' The combo is rebound on every drop-down, and its selection is restored from the paired
        ' label.
        With sender
            source = New BindingSource
            source.DataSource = objCAO.DataSet51.Sorties
            .DataSource = source
            .DisplayMember = Colonne_Sortie_Aff
            .ValueMember = Colonne_Id_Sortie

            source.RaiseListChangedEvents = False
            .SelectedValue = Controls.Item(.Name & Suffixe_Etiquette).Text
        End With

        Mise_a_jour_en_cours = False

        Ajuster_Largeur(sender)

    End Sub
    Private Sub Ajuster_Largeur(ByVal combo As System.Windows.Forms.ComboBox)
        Dim largeurMax, largeur As Single
        Dim graphique As System.Drawing.Graphics = combo.CreateGraphics()
        For Each ligne As DataRowView In combo.Items
            largeur = graphique.MeasureString(ligne.Item(1).ToString, combo.Font).Width
            If largeurMax < largeur Then
                largeurMax = largeur
            End If
        Next

        graphique.Dispose()

        ' Widest column-1 text, rounded, times Echelle. Example: 120.4 px gives 120 × Echelle. An empty
        ' list gives 0.
        combo.DropDownWidth = CInt(CInt(Val(largeurMax)) * My.Forms.Form1.Echelle)
    End Sub
End Class
