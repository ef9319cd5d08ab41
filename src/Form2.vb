' Edits one acquisition channel's configuration row and saves the whole data set to XML. The row
' is picked by channel type (EA, EL or SY) and by channel number. Each afficher_* routine filters
' dataview10 to the selected configuration and type, then fills the controls from the row at index
' voie_en_cours. It also binds two text boxes to Form10's live value controls. Every edit handler
' sets Enregistrer.Enabled, which acts as the unsaved-changes flag. Closing the form or committing
' a new type or channel asks for confirmation while that flag is set, and Apply clears it after
' writing to disk.
Imports System.Resources
Imports System.Globalization

Public Class Form2

    Public Form10 As Interface1
    Public dataview10 As System.Data.DataView
    Public dataview11 As System.Data.DataView
    Public dataset120 As System.Data.DataSet
    Public leslignes_config(10) As DataRow
    ''' <summary>
    ''' Holds 11 localized messages (indices 0 to 10), filled by Traduction from the resource keys
    ''' msgboxLabel0 to msgboxLabel10; indices 1 to 8 are used below for prompts and labels.
    ''' </summary>
    Private msgboxLabel() As String = New String(10) {}

    ''' <summary>
    ''' Looks up strings under the base name "Acquisition.Form2" in this assembly; the thread's
    ''' CurrentUICulture, set in Form2_Load, picks the language file.
    ''' </summary>
    Private Resource As New ResourceManager("Acquisition.Form2", System.Reflection.Assembly.GetExecutingAssembly())
    Private ResourceFR As New CultureInfo("fr-FR")
    Private ResourceEN As New CultureInfo("en-US")
    Private ResourceES As New CultureInfo("es-ES")
    ''' <summary>
    ''' Last committed index of Combo_type_voie; the type handler puts it back when the user cancels
    ''' the discard prompt.
    ''' </summary>
    Private type_voie_en_cours_combo As Short
    ''' <summary>
    ''' Last committed index of Combo_Num_voie; the channel handler restores it the same way.
    ''' </summary>
    Private config_en_cours_combo As Short

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()
        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
    End Sub

    ''' <summary>
    ''' Channel index used both as the row position in the filtered dataview10 and as the index into
    ''' Form10's per-channel arrays.
    ''' </summary>
    Public voie_en_cours As Int16
    Public type_voie_en_cours As String = "EA"
    ''' <summary>
    ''' Form10, dataview10, dataview11 and dataset120 must be assigned before the form is shown,
    ''' because Load uses all four at once.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any interface language other than the three listed falls back to French.
        Select Case (My.Forms.Form1.LangueInterface)
            Case "English"
                System.Threading.Thread.CurrentThread.CurrentUICulture = ResourceEN
            Case "Français"
                System.Threading.Thread.CurrentThread.CurrentUICulture = ResourceFR
            Case "Español"
                System.Threading.Thread.CurrentThread.CurrentUICulture = ResourceES
            Case Else
                System.Threading.Thread.CurrentThread.CurrentUICulture = ResourceFR
        End Select
        ' Traduction runs after the culture is set, so the resource lookups resolve in the chosen
        ' language.
        Traduction()
        NumericUpDown2.Minimum = 1
        NumericUpDown3.Minimum = 1

        Combo_Num_voie.DataSource = dataview10
        Combo_Num_voie.DisplayMember = "Numero"
        Combo_Num_voie.SelectedText = String.Empty
        Combo_Num_voie.Enabled = True

        Dim T_combo_type_voie As String() = New String() {"EA", "EL", "SY"}
        Combo_type_voie.DataSource = T_combo_type_voie

        Combo_type_voie.Text = "EA"
        ' Shows channel 0 of the EA type as the first view.
        afficher_EA("0")

        Combo_Num_voie.SelectedIndex = 0

        Form10.charge_config_EA()

        ' Records the starting selections so a later cancelled change can revert to them.
        type_voie_en_cours_combo = CShort(Combo_type_voie.SelectedIndex)
        config_en_cours_combo = CShort(Combo_Num_voie.SelectedIndex)

        ' Filling the controls above fires their change handlers, which set the flag; clearing it
        ' here means a freshly opened form counts as unchanged.
        Enregistrer.Enabled = False
    End Sub

    Private Sub afficher_EA(ByVal v As String)
        decalage.Show()
        NumericUpDown1.Show()
        Sensibilite.Show()
        NumericUpDown2.Show()
        Diviseur.Hide()
        NumericUpDown3.Hide()
        Combo_nonf.Hide()
        Etat_repos.Hide()
        nonf_texte.Hide()

        ' Doubles each single quote in the configuration name so it stays inside the quoted
        ' RowFilter literal.
        dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(52) + "'"

        ' Val reads the leading number of the text and gives 0 for non-numeric text. For example,
        ' "3" selects the fourth row of the filtered view.
        voie_en_cours = CShort(Val(v))

        ' Column 0 of the underlying row supplies the configuration name.
        Nom_conf.Text = CStr(dataview10(voie_en_cours).Row(0))

        ' Clearing first is required, because WinForms throws if a second binding is added to the
        ' same Text property.
        Val_B.DataBindings.Clear()
        ' Val_B and Val_C mirror the Text of Form10's controls for this channel, so they update
        ' live without going through the data set.
        Val_B.DataBindings.Add(New Binding("Text", Form10.T_EA_valeur_B(voie_en_cours), "Text"))
        Val_C.DataBindings.Clear()
        Val_C.DataBindings.Add(New Binding("Text", Form10.T_EA(voie_en_cours), "Text"))

        Libelle.Text = dataview10(voie_en_cours)("Libelle")
        CheckBox_log.Checked = dataview10(voie_en_cours)("Log")
        CheckBox_Actif.Checked = dataview10(voie_en_cours)("Activee")

        NumericUpDown1.Text = CStr(dataview10(voie_en_cours)("Ecart"))
        NumericUpDown2.Text = CStr(dataview10(voie_en_cours)("Sensibilite"))

        ' Only the EA path assigns the Capteur table to dataview11; the EL and SY paths reuse this
        ' view and only change its sort and filter.
        dataview11.Table = dataset120.Tables("Capteur")
        dataview11.Sort = "Id_Capteur"
        ' Limits the sensor list to E_ANA sensors.
        dataview11.RowFilter = "Type_capteur = 'E_ANA'"
        Combo_capteur.DataSource = dataview11
        Combo_capteur.DisplayMember = "Id_Capteur"
        Combo_capteur.Text = CStr(dataview10(voie_en_cours)("Capteur"))

    End Sub

    ''' <summary>
    ''' Works like afficher_EA, but shows the contact-type controls instead of offset and
    ''' sensitivity. Val_C's source depends on the channel's sensor type.
    ''' </summary>
    Private Sub afficher_EL(ByVal v As String)
        decalage.Hide()
        NumericUpDown1.Hide()
        Sensibilite.Hide()
        NumericUpDown2.Hide()
        Diviseur.Hide()
        NumericUpDown3.Hide()
        Combo_nonf.Show()
        Etat_repos.Show()
        nonf_texte.Show()


        dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(77) + "'"

        voie_en_cours = CShort(Val(v))

        Nom_conf.Text = CStr(dataview10(voie_en_cours).Row(0))

        Val_B.DataBindings.Clear()
        Val_B.DataBindings.Add(New Binding("Text", Form10.T_EL_valeur_B(voie_en_cours), "Text"))
        Val_C.DataBindings.Clear()
        ' A "PUL" sensor shows its counter value and the divider. Any other sensor shows its
        ' computed value and hides the divider.
        If Form10.T_EL_Type_capt(voie_en_cours) = "PUL" Then
            Val_C.DataBindings.Add(New Binding("Text", Form10.T_EL_valeur_CPT(voie_en_cours), "Text"))
            NumericUpDown3.Visible = True
            Diviseur.Visible = True
        Else
            Val_C.DataBindings.Add(New Binding("Text", Form10.T_EL_valeur_CAL(voie_en_cours), "Text"))
            NumericUpDown3.Visible = False
            Diviseur.Visible = False
        End If
        Libelle.Text = dataview10(voie_en_cours)("Libelle")
        CheckBox_log.Checked = dataview10(voie_en_cours)("Log")
        CheckBox_Actif.Checked = dataview10(voie_en_cours)("Activee")

        Combo_nonf.Text = dataview10(voie_en_cours)("NONF")
        NumericUpDown3.Text = Val(dataview10(voie_en_cours)("Diviseur"))
        ' This only enables the divider. Disabling is handled by CheckBox_Actif_CheckedChanged and
        ' Combo_capteur_SelectedIndexChanged.
        If CheckBox_Actif.Checked Then NumericUpDown3.Enabled = True

        dataview11.Sort = "Id_Capteur"
        dataview11.RowFilter = "Type_capteur = 'L_NUM'"
        Combo_capteur.DataSource = dataview11
        Combo_capteur.DisplayMember = "Id_Capteur"
        Combo_capteur.Text = CStr(dataview10(voie_en_cours)("Capteur"))
    End Sub

    ''' <summary>
    ''' Works like afficher_EL for the SY type, binding Val_C to the computed SL value and listing
    ''' S_TOR sensors. It does not change the divider's visibility.
    ''' </summary>
    Private Sub afficher_SL(ByVal v As String)
        decalage.Hide()
        NumericUpDown1.Hide()
        Sensibilite.Hide()
        NumericUpDown2.Hide()

        Combo_nonf.Show()
        Etat_repos.Show()
        nonf_texte.Show()

        dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(79) + "'"

        'Traduction du N°renseigné en valeur numérique
        voie_en_cours = CShort(Val(v))

        Nom_conf.Text = CStr(dataview10(voie_en_cours).Row(0))

        Val_B.DataBindings.Clear()
        Val_B.DataBindings.Add(New Binding("Text", Form10.T_SL_valeur_B(voie_en_cours), "Text"))
        Val_C.DataBindings.Clear()
        Val_C.DataBindings.Add(New Binding("Text", Form10.T_SL_valeur_CAL(voie_en_cours), "Text"))

        Libelle.Text = dataview10(voie_en_cours)("Libelle")
        CheckBox_log.Checked = dataview10(voie_en_cours)("Log")
        CheckBox_Actif.Checked = dataview10(voie_en_cours)("Activee")

        Combo_nonf.Text = dataview10(voie_en_cours)("NONF")

        dataview11.Sort = "Id_Capteur"
        dataview11.RowFilter = "Type_capteur = 'S_TOR'"

        Combo_capteur.DataSource = dataview11
        Combo_capteur.DisplayMember = "Id_Capteur"
        Combo_capteur.Text = dataview10(voie_en_cours)("Capteur")

    End Sub

    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quitter.Click
        Me.Close()
    End Sub

    Private Sub Form2_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' The prompt appears only when there are unsaved edits at run time. Cancel sets e.Cancel
        ' and keeps the form open.
        If (Enregistrer.Enabled) And (Not (Me.DesignMode)) Then
            If MsgBox(msgboxLabel(5), MsgBoxStyle.OkCancel, msgboxLabel(6)) = MsgBoxResult.Ok Then
                Me.Dispose()
            Else
                e.Cancel = True
            End If
        End If


    End Sub

    Private Sub ApplyCh(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer.Click
        Apply()
    End Sub
    ''' <summary>
    ''' Copies every control into the current row, including fields the current type hides. Changes
    ''' are committed in memory, the whole data set is written to Form1's XML path, and Form10
    ''' reloads the configuration for the shown type.
    ''' </summary>
    Private Sub Apply()
        dataview10(voie_en_cours)("Log") = CheckBox_log.Checked
        dataview10(voie_en_cours)("Activee") = CheckBox_Actif.Checked

        dataview10(voie_en_cours)("Libelle") = Libelle.Text
        dataview10(voie_en_cours)("Ecart") = NumericUpDown1.Text
        dataview10(voie_en_cours)("Sensibilite") = NumericUpDown2.Text

        dataview10(voie_en_cours)("Capteur") = Combo_capteur.Text
        dataview10(voie_en_cours)("NONF") = Combo_nonf.Text
        dataview10(voie_en_cours)("Diviseur") = NumericUpDown3.Text
        ' Calling AcceptChanges before WriteXml marks the rows unchanged, so the file holds plain
        ' current values.
        dataset120.AcceptChanges()
        dataset120.WriteXml(My.Forms.Form1.XML_file_path_Loc)
        Enregistrer.Enabled = False
        ' The reload follows the type combo's text; an unmatched text reloads nothing.
        Select Case Combo_type_voie.Text
            Case "EA"
                Form10.charge_config_EA()
            Case "EL"
                Form10.charge_config_EL()
            Case "SY"
                Form10.charge_config_SL()
        End Select

    End Sub
    ''' <summary>
    ''' Both the log checkbox and the label text box mark the form as modified.
    ''' </summary>
    Private Sub CheckBox_log_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_log.CheckedChanged, Libelle.TextChanged
        Enregistrer.Enabled = True
    End Sub

    ''' <summary>
    ''' Unchecking Actif disables every editing control and also unchecks logging. Checking it
    ''' re-enables them, with the divider enabled only for a "PUL" sensor.
    ''' </summary>
    Private Sub CheckBox_Actif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Actif.CheckedChanged
        Enregistrer.Enabled = True
        If CheckBox_Actif.Checked Then
            Libelle.Enabled = True
            Combo_capteur.Enabled = True
            CheckBox_log.Enabled = True
            Val_B.Enabled = True
            NumericUpDown1.Enabled = True
            Val_C.Enabled = True
            NumericUpDown2.Enabled = True
            If Combo_capteur.Text = "PUL" Then NumericUpDown3.Enabled = True
            Combo_nonf.Enabled = True


        Else
            Libelle.Enabled = False
            Combo_capteur.Enabled = False
            CheckBox_log.Enabled = False
            Val_B.Enabled = False
            NumericUpDown1.Enabled = False
            Val_C.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.Enabled = False
            CheckBox_log.Checked = False
            Combo_nonf.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Runs only on a user-committed change, not on programmatic index changes.
    ''' </summary>
    Private Sub type_voie_changecommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_type_voie.SelectionChangeCommitted

        ' If the user accepts losing edits, the previous type is redrawn from the data set and
        ' Form10 is reloaded. This puts back values that were changed in the controls but never
        ' saved.
        If Enregistrer.Enabled Then
            If MsgBox(msgboxLabel(5), MsgBoxStyle.OkCancel, msgboxLabel(6)) = MsgBoxResult.Ok Then
                ' type_voie_en_cours still holds the old type at this point, because it is updated
                ' only after this block.
                Select Case type_voie_en_cours
                    Case "EA"
                        afficher_EA(Combo_Num_voie.Text)
                        Form10.charge_config_EA()
                    Case "EL"
                        afficher_EL(Combo_Num_voie.Text)
                        Form10.charge_config_EL()
                    Case "SY"
                        afficher_SL(Combo_Num_voie.Text)
                        Form10.charge_config_SL()
                End Select
            Else
                ' Cancel restores the previous selection and leaves the shown channel untouched.
                Combo_type_voie.SelectedIndex = type_voie_en_cours_combo
                Exit Sub
            End If
        End If
        type_voie_en_cours_combo = CShort(Combo_type_voie.SelectedIndex)

        Dim type_voie_choisi As String
        ' SelectedItem is read late-bound from sender, which is the type combo itself.
        type_voie_choisi = CStr(sender.SelectedItem)
        type_voie_en_cours = type_voie_choisi

        Select Case type_voie_choisi
            Case "EA"
                ' Each branch sets the same filter that the matching afficher_* routine then sets
                ' again.
                dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(52) + "'"
                afficher_EA(Combo_Num_voie.Text)
                Type_voie.Text = msgboxLabel(1)
            Case "EL"
                dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(77) + "'"
                afficher_EL(Combo_Num_voie.Text)
                Type_voie.Text = msgboxLabel(2)
            Case "SY"
                dataview10.RowFilter = "Id_Config = '" + Replace(Form10.Config_selectionnee, "'", "''") + "' AND Type = '" + Form10.msgboxL(79) + "'"
                afficher_SL(Combo_Num_voie.Text)
                Type_voie.Text = msgboxLabel(3)
            Case Else
                ' Only reached for an item outside EA, EL and SY; the array bound to the combo
                ' never contains one.
                Type_voie.Text = msgboxLabel(4)
        End Select
        ' Drawing the new channel fires the change handlers, so the flag is cleared afterwards.
        Enregistrer.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirrors the type handler for channel numbers. Accepting the discard redraws the old channel
    ''' (voie_en_cours) before the new one is drawn, so unsaved control values are reloaded from the
    ''' data set first.
    ''' </summary>
    Private Sub Combo_Num_voie_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_Num_voie.SelectionChangeCommitted
        If Enregistrer.Enabled Then
            If MsgBox(msgboxLabel(5), MsgBoxStyle.OkCancel, msgboxLabel(6)) = MsgBoxResult.Ok Then
                Select Case type_voie_en_cours
                    Case "EA"
                        afficher_EA(CStr(voie_en_cours))
                        Form10.charge_config_EA()
                    Case "EL"
                        afficher_EL(CStr(voie_en_cours))
                        Form10.charge_config_EL()
                    Case "SY"
                        afficher_SL(CStr(voie_en_cours))
                        Form10.charge_config_SL()
                End Select
            Else
                Combo_Num_voie.SelectedIndex = config_en_cours_combo
                Exit Sub
            End If

        End If
        config_en_cours_combo = CShort(Combo_Num_voie.SelectedIndex)
        ' The new channel number text is parsed by Val inside afficher_*.
        Select Case Combo_type_voie.Text
            Case "EA"
                afficher_EA(Combo_Num_voie.Text)
                Form10.charge_config_EA()
            Case "EL"
                afficher_EL(Combo_Num_voie.Text)
                Form10.charge_config_EL()
            Case "SY"
                afficher_SL(Combo_Num_voie.Text)
                Form10.charge_config_SL()
        End Select
        Enregistrer.Enabled = False
    End Sub

    ''' <summary>
    ''' Any sensor change marks the form as modified. The divider appears only for "PUL" and can be
    ''' edited only while the channel is active.
    ''' </summary>
    Private Sub Combo_capteur_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_capteur.SelectedIndexChanged

        Enregistrer.Enabled = True

        If Combo_capteur.Text = "PUL" Then
            NumericUpDown3.Visible = True
            If CheckBox_Actif.Checked Then
                NumericUpDown3.Enabled = True
            Else
                NumericUpDown3.Enabled = False
            End If
            Diviseur.Visible = True
        Else
            NumericUpDown3.Visible = False
            NumericUpDown3.Enabled = False
            Diviseur.Visible = False
        End If
    End Sub

    Private Sub Val_B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Val_B.TextChanged
        ' A Static local keeps its count across calls on this form instance.
        Static nb_changements As Short = 0
        nb_changements += 1
    End Sub

    ''' <summary>
    ''' Clamps the offset to the range -99 to 99 and pushes it into Form10, which recalculates
    ''' through conversion. For example, "150" becomes "99". Setting Text raises this handler again,
    ''' and the second pass finds the value in range and stops.
    ''' </summary>
    Private Sub NumericUpDown1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.TextChanged
        Enregistrer.Enabled = True
        'On teste que le decalage ne depasse pas les limites
        If Val(NumericUpDown1.Text) = 0 Then NumericUpDown1.Text = "0"
        If Val(NumericUpDown1.Text) > 99 Then NumericUpDown1.Text = "99"
        If Val(NumericUpDown1.Text) < (-99) Then NumericUpDown1.Text = "-99"
        Form10.T_EA_décalage(voie_en_cours) = CType(Val(NumericUpDown1.Text), Short)
        Form10.conversion(voie_en_cours)
    End Sub

    ''' <summary>
    ''' Sensitivity is kept at 1 or more; "0" or "-5" become "1".
    ''' </summary>
    Private Sub NumericUpDown2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.TextChanged
        Enregistrer.Enabled = True
        If Val(NumericUpDown2.Text) < 1 Then NumericUpDown2.Text = "1"
    End Sub

    ''' <summary>
    ''' Updates the hint text for the contact type and recomputes the shown logical state on Form10
    ''' for EL and SY channels.
    ''' </summary>
    Private Sub Combo_nonf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_nonf.SelectedIndexChanged
        Enregistrer.Enabled = True

        Select Case Combo_nonf.Text
            Case "PUL"
                nonf_texte.Text = msgboxLabel(7)
            Case "NUM"
                nonf_texte.Text = msgboxLabel(8)
        End Select

        Select Case type_voie_en_cours
            Case "EL"
                Form10.T_EL_NO(voie_en_cours) = Combo_nonf.Text
                ' The shown state is msgboxL(17) when the raw input and the contact type disagree:
                ' raw True with "NUM", or raw False with any other type. The raw text must convert to
                ' Boolean, or CBool throws.
                If (CBool(Form10.T_EL_valeur_B(voie_en_cours).Text) And Form10.T_EL_NO(voie_en_cours) = "NUM") Or (Not CBool(Form10.T_EL_valeur_B(voie_en_cours).Text) And Form10.T_EL_NO(voie_en_cours) <> "NUM") Then
                    Form10.T_EL_valeur_CAL(voie_en_cours).Text = Form10.msgboxL(17)
                    Form10.T_EL(voie_en_cours).Hide()
                Else
                    Form10.T_EL_valeur_CAL(voie_en_cours).Text = Form10.msgboxL(18)
                    Form10.T_EL(voie_en_cours).Show()
                End If
            ' Same rule as EL, but the raw input comes from a checkbox state. The result is also
            ' mirrored into T_SL_valeur_CAL_Boo.
            Case "SY"
                Form10.T_SL_NO(voie_en_cours) = Combo_nonf.Text
                If ((Form10.T_SL_valeur_B(voie_en_cours).Checked) And Form10.T_SL_NO(voie_en_cours) = "NUM") Or (Not (Form10.T_SL_valeur_B(voie_en_cours).Checked) And Form10.T_SL_NO(voie_en_cours) <> "NUM") Then
                    Form10.T_SL_valeur_CAL(voie_en_cours).Text = Form10.msgboxL(17)
                    Form10.T_SL_valeur_CAL_Boo(voie_en_cours).Checked = False
                    Form10.T_SL(voie_en_cours).Hide()
                Else
                    Form10.T_SL_valeur_CAL(voie_en_cours).Text = Form10.msgboxL(18)
                    Form10.T_SL_valeur_CAL_Boo(voie_en_cours).Checked = True
                    Form10.T_SL(voie_en_cours).Show()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Rewrites the text as the number Val reads, then clamps it to 1 to 32767 so that CType to
    ''' Short cannot overflow. For example, "40000" becomes "32767" and "abc" becomes "1".
    ''' </summary>
    Private Sub NumericUpDown3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.TextChanged
        Enregistrer.Enabled = True
        'Forcer le contenu de la boite de saisie à être un nombre.
        NumericUpDown3.Text = Val(NumericUpDown3.Text).ToString()

        If Val(NumericUpDown3.Text) < 1 Then NumericUpDown3.Text = "1"
        If Val(NumericUpDown3.Text) > 32767 Then NumericUpDown3.Text = "32767"
        Form10.T_EL_predivise(voie_en_cours) = CType(NumericUpDown3.Text, Short)
    End Sub


    ''' <summary>
    ''' Localizes the form title and the top-level labels and buttons by the key "&lt;control
    ''' name&gt;.Text". Controls nested inside containers are not reached by this loop. A missing
    ''' resource key sets the text to Nothing.
    ''' </summary>
    Public Sub Traduction()
        Dim x As Control
        Me.Text = Resource.GetString("Form2.Text")
        For Each x In Me.Controls
            ' The type is matched by its full name, so a control whose type name contains these
            ' strings gets the same treatment.
            If x.GetType().ToString.Contains("System.Windows.Forms.Label") Then
                x.Text = Resource.GetString(x.Name + ".Text")
            ElseIf x.GetType().ToString.Contains("System.Windows.Forms.Button") Then
                x.Text = Resource.GetString(x.Name + ".Text")
            End If
        Next

        Type_voie.Text = Resource.GetString("Type_voie.Text")
        Dim x1 As Integer = 0
        ' Refills every msgboxLabel slot; Form2_Load calls this before any prompt can be shown.
        For x1 = 0 To msgboxLabel.Length - 1
            msgboxLabel(x1) = Resource.GetString("msgboxLabel" + x1.ToString)
        Next

    End Sub

End Class
