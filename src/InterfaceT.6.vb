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
    Private Sub Effacer_Ligne(ByVal ligne As String)

        ' btk stays True until the end so that Combo_SelectedValueChanged ignores the changes made
        ' here.
        btk = True

        Dim dMsgDispTBoxLastRow As SortedList(Of String, Label)
        dMsgDispTBoxLastRow = New SortedList(Of String, Label)

        For Each element As KeyValuePair(Of String, Tableau.ca) In btv.bzv

            If element.Value.ccd = Name & ligne Then
                Dim etiquette As Label
                etiquette = CType(element.Value.cbz.Controls.Item(element.Value.ccb & cbl), Label)
                ' Labels are gathered first and cleared afterwards. A duplicate cbx key would make
                ' Add throw.
                dMsgDispTBoxLastRow.Add(element.Value.cbx, etiquette)
            End If

        Next

        For Each paire As KeyValuePair(Of String, Label) In dMsgDispTBoxLastRow
            paire.Value.Text = String.Empty
        Next

        My.Forms.gi.DS_Tableau.AcceptChanges()
        My.Forms.gi.DS_Tableau.WriteXml(btv.byu)

Repeat:

        For Each trace As KeyValuePair(Of String, Tableau.cb) In btv.bzh

            If trace.Value.cch = Name Then
                If trace.Value.cci = ligne Then
                    ' Removing from bzh inside its own For Each invalidates the enumerator, so
                    ' after each removal the scan restarts from the top. It ends only when no
                    ' trace of this panel and row is left.
                    btv.bzh(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci).cck.Dispose()
                    btv.bzh(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci).ccl.Dispose()
                    btv.bzh(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci).ccm.Dispose()
                    btv.bzh(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci).ccn.Dispose()
                    btv.bzh(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci).cco.Dispose()
                    btv.bzh.Remove(trace.Value.cce & cbm & trace.Value.ccf & cbm & trace.Value.cch & cbm & trace.Value.cci)
                    GoTo Repeat
                End If
            End If

        Next

        btv.Refresh()

        btk = False

    End Sub
    Private Sub InterfaceT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Static bub As Short = 0

        ' btl is the expanded state. Expanding fills the card list, with a blank first entry, and
        ' binds the eight slot combos; collapsing unbinds them.
        If btl = False Then

            btl = True

            btk = True

            CmbCarte.Enabled = True

            CmbCarte.Items.Clear()
            CmbCarte.Items.Add(String.Empty)

            For Each ligne As System.Data.DataRow In My.Forms.gi.DS_F1.Carte.Rows
                CmbCarte.Items.Add(ligne.Item(cbn))
            Next

            Dim index As Integer
            index = 0
            For index = 0 To 7
                Dim combo As ComboBox = CType(Controls.Item(bAK & index.ToString() & cbo), System.Windows.Forms.ComboBox)
                ' Each combo gets its own BindingSource. Combos sharing one source would share one
                ' current position, so choosing in one slot would move all eight.
                btm(index) = New BindingSource
                btm(index).DataSource = btv.bzx
                combo.DataSource = btm(index)
                combo.DisplayMember = cbp
                combo.ValueMember = cbq
                btm(index).RaiseListChangedEvents = False
                combo.SelectedValue = Controls.Item(bAK & index.ToString() & cbl).Text
            Next

            btk = False

            Width = bsz
            Height = bta
            Focus()

        Else

            btl = False

            Width = Taille_X_P
            Height = Taille_Y_P

            CmbCarte.Enabled = False

            Dim index As Integer
            index = 0
            For index = 0 To 7
                Dim combo As ComboBox = CType(Controls.Item(bAK & index.ToString() & cbo), System.Windows.Forms.ComboBox)
                combo.DataSource = Nothing
            Next

            btv.Refresh()

        End If

    End Sub
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        ' Ctrl alone starts a drag; Ctrl+Shift is kept for clearing a slot by click or double
        ' click.
        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        ' The payload is this form's name, cbm, then the first three characters of the label name,
        ' which identify the slot.
        sender.DoDragDrop(Name.ToString() & cbm & sender.Name.ToString.Substring(0, 3), DragDropEffects.Copy Or DragDropEffects.Move)

    End Sub
    Private Sub InterfaceT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Not btn Then Exit Sub

        bsx = Nothing
        bsy = Nothing
        tracefil()

        btn = False
    End Sub
    Private Sub InterfaceT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not btn Then Exit Sub

        Dim pointEcran As Point = PointToScreen(New Point(e.X, e.Y))

        ' New position is the form's start location plus how far the cursor moved. Example: start
        ' (100,50), press point (300,200), cursor now (310,205) gives (110,55).
        Dim posX As Long = bsy.X + pointEcran.X - bsx.X
        Dim posY As Long = bsy.Y + pointEcran.Y - bsx.Y

        ' Within btv.bys of the left or top edge the form snaps to it; holding Alt turns snapping
        ' off.
        If Not My.Computer.Keyboard.AltKeyDown Then
            If Math.Abs(posX) < btv.bys Then posX = 0
            If Math.Abs(posY) < btv.bys Then posY = 0
        End If
        ' Keeps the form from passing the right and bottom edges of the primary screen's working
        ' area.
        If posX + btv.bys > Screen.PrimaryScreen.WorkingArea.Width - Width Then posX = Screen.PrimaryScreen.WorkingArea.Width - Width
        If posY + btv.bys > Screen.PrimaryScreen.WorkingArea.Height - Height Then posY = Screen.PrimaryScreen.WorkingArea.Height - Height

        Left = posX
        Top = posY

    End Sub
    Private Sub Label_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If Not My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        Dim prefixe As String = Mid(sender.Name.ToString(), 1, 3)

        Controls.Item(prefixe.ToString & cbl).Text = String.Empty
        CType(Controls.Item(prefixe.ToString & cbo), System.Windows.Forms.ComboBox).SelectedIndex = -1

    End Sub
    Private Sub Label_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If Not My.Computer.Keyboard.ShiftKeyDown Then Exit Sub

        ' A double click also raises MouseClick first, so the slot label is already cleared by
        ' then; this also removes the slot's traces.
        Effacer_Ligne(cbm & Mid(sender.Name.ToString(), 1, 3))

    End Sub
    Private Sub Label_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub Label_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim prefixe As String = Mid(sender.Name.ToString(), 1, 3)

        If btv.Liste_Variables.IndexOfKey(e.Data.GetData(DataFormats.Text & String.Empty)) > -1 Then
            ' Only variables whose Type_data equals bAP may fill a slot.
            If btv.Liste_Variables.Item(e.Data.GetData(DataFormats.Text)).Type_data <> bAP Then
                MsgBox(btu(1))
            Else
                Controls.Item(prefixe.ToString & cbl).Text = e.Data.GetData(DataFormats.Text).ToString
            End If
        Else
            MsgBox(btu(2) & cbw)
            MsgBox(sender.Name + cbx + e.Data.GetData(DataFormats.Text))
        End If
    End Sub
    Private Sub Carte_Changed(ByVal sender As Object, ByVal e As System.EventArgs)

        If Not btv.byv Then Exit Sub

        ' Once a non-empty card is chosen, the timer polls the start-up every 300 ms; an empty
        ' choice resets the status and unchecks the switch. The layout is saved in both cases.
        buf()
        If CmbCarte.Text <> String.Empty Then

            bue(CmbCarte.Text)

            My.Forms.gq.chargement_Interface(CmbCarte.Text)

            ButtonMarche_Arret.Interval = 300
            ButtonMarche_Arret.Start()

        Else
            LblStatutG.Text = btu(4)
            LblStatutG.ForeColor = Color.White
            LblStatutG.BackColor = Color.Transparent
            ChkBoxMarcheArret.Checked = False
        End If

        My.Forms.gi.DS_Tableau.AcceptChanges()
        My.Forms.gi.DS_Tableau.WriteXml(btv.byu)

    End Sub
    Private Sub Verifier_Demarrage()
        If démarrée(CmbCarte.Text) Then
            ' The timer stops once the window is found. Otherwise it polls again every 500 ms.
            form_interface1.nbre_ouverture_automate = form_interface1.nbre_ouverture_automate + 1
            ' btw is set only when bue launched the window, so ouvert_par_automate marks windows
            ' opened from this panel.
            If btw Then
                form_interface1.ouvert_par_automate = True
                btw = False
            End If
            ButtonMarche_Arret.Stop()
            MdiParent.Focus()
        Else
            ButtonMarche_Arret.Interval = 500
            ButtonMarche_Arret.Start()
        End If
    End Sub
    Friend Sub bue(ByVal e As String)
        If Not démarrée(e) Then
            ' The window is launched only for a card present in the card table that has a value in
            ' cbn; otherwise the timer stops.
            If liste_carte(e) Then
                If Not My.Forms.gi.DS_F1.Carte.zn(e).IsNull(cbn) Then
                    Dim ligne As DataRow = My.Forms.gi.DS_F1.Carte.zn(e)
                    My.Forms.gi.bao(ligne.Item(cbn), EventArgs.Empty)
                    btw = True
                Else
                    MsgBox(btu(2) & cby)
                    ButtonMarche_Arret.Stop()
                End If
            Else
                ButtonMarche_Arret.Stop()
                LblStatutG.Text = btu(3)
                LblStatutG.BackColor = Color.Red
            End If
        End If
    End Sub
    Public Function démarrée(ByVal num_de_serie As String) As Boolean

        For Each formulaire As System.Windows.Forms.Form In My.Forms.gi.Liste_Interfaces.GetValueList
            ' Matches either the exact serial or the trimmed text after the first cbz in the
            ' window's cma property. Mid is 1-based and IndexOf is 0-based, so "+ 2" starts just
            ' past the separator: with the separator at index 1, Mid starts at character 3. If cbz
            ' is absent, IndexOf is -1 and the whole text is compared.
            If num_de_serie = CallByName(My.Forms.gi.Liste_Interfaces(formulaire.Name).num_de_serie, cma, CallType.Get) Or _
            (Trim(num_de_serie) = Trim(Mid(CStr(CallByName(My.Forms.gi.Liste_Interfaces(formulaire.Name), cma, CallType.Get)), 2 + CallByName(My.Forms.gi.Liste_Interfaces(formulaire.Name), cma, CallType.Get).ToString.IndexOf(cbz)))) Then
                form_interface1 = CType(My.Forms.gi.Liste_Interfaces(formulaire.Name), Interface1)
                My.Forms.gi.Liste_Interfaces(formulaire.Name).Status_ouv = True
                form_interface1.Quitter.Enabled = False
                form_interface1.Close_interf.Enabled = False
                form_interface1.Loading_Set.Enabled = False
                form_interface1.Save_IDinter.Enabled = False
                form_interface1.ParamètresInterfaceExplorerToolStripMenuItem.Enabled = False
                form_interface1.TargetsTemperatureProfilesToolStripMenuItem.Enabled = False
                form_interface1.UnlockWriteProtectionOnDiskToolStripMenuItem.Enabled = False
                form_interface1.ToolStripMenuItem1.Enabled = False
                form_interface1.MesurerVariationTempératureToolStripMenuItem.Enabled = False
                ' Bindings are cleared before adding, because binding the same property twice
                ' throws. DataSourceUpdateMode.Never keeps the link one-way, from the interface
                ' window to this panel.
                LblStatutG.DataBindings.Clear()
                LblStatutG.DataBindings.Add(New Binding(cma, form_interface1.TxtStatut, cma, True, DataSourceUpdateMode.Never))
                LblStatutG.DataBindings.Add(New Binding(cmb, form_interface1.TxtStatut, cmb, True, DataSourceUpdateMode.Never))
                ChkBoxMarcheArret.DataBindings.Clear()
                LblNomInterf.Text = form_interface1.Name
                ChkBoxMarcheArret.DataBindings.Add(New Binding(cmc, form_interface1.mention_marche_arret, cmc, True, DataSourceUpdateMode.Never))
                Return True
            End If
        Next

        Return False

    End Function
    Public Function liste_carte(ByVal num_de_serie As String) As Boolean

        For Each DR As Dataset1.CarteRow In My.Forms.gi.DS_F1.Carte
            If num_de_serie = DR.Item(cbn) Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Sub Combo_SelectedValueChanged(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs)

        If Not btv.byv Then Exit Sub
        If btk Then Exit Sub

        ' Slot text is copied only on a real user choice: not while btk is set and not when the
        ' selection is empty.
        If sender.SelectedValue Is Nothing Then Exit Sub

        Controls.Item(sender.Name & bAL).Text = sender.SelectedValue.ToString

    End Sub
    Private Sub Combo_DropDown(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs)
        Dim source As BindingSource

        btk = True

        ' The combo is rebound on every drop-down, and its selection is restored from the paired
        ' label.
        With sender
            source = New BindingSource
            source.DataSource = btv.bzx
            .DataSource = source
            .DisplayMember = cbp
            .ValueMember = cbq

            source.RaiseListChangedEvents = False
            .SelectedValue = Controls.Item(.Name & bAL).Text
        End With

        btk = False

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

        ' Widest column-1 text, rounded, times gi.azs. Example: 120.4 px gives 120 × azs. An empty
        ' list gives 0.
        combo.DropDownWidth = CInt(CInt(Val(largeurMax)) * My.Forms.gi.azs)
    End Sub
End Class
