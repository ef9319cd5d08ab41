' Handles one board window's events. The Phidgets device's error, analog sensor, digital input and
' output events update the on-screen channel controls, and a changed channel flagged for logging
' adds a row to Log_Form's shared log table. When recording is on, ActiveLogIO_Log writes that
' table to numbered XML files under Form1.Chemin_Log, starts a new file when the name's date part
' changes or the file grows past longueur_log, and can e-mail each finished file. Menu handlers
' create, load, edit and delete configurations kept in Form1.DS_F1 and saved to its XML file, then
' reload the three channel groups through charge_config_EA, charge_config_EL and charge_config_SL.
Imports System.IO
Imports System.Net.Mail

Partial Public Class Interface1
    Inherits Form

#Region "Interface1 Events"

    'error handler for the Error event
    Public Sub la1018_Error(ByVal sender As Object, ByVal e As Phidgets.Events.ErrorEventArgs) Handles la1018.Error
        ' Any device error hides Attcnx, then shows a message chosen by the error code and closes
        ' the window.
        Attcnx.Visible = False
        Dim Nom_capteur As String = msgboxL(44)
        Try
            ' If the form name is not a key in LesFenetres, the default caption msgboxL(44) is kept.
            Nom_capteur = My.Forms.Form1.LesFenetres(Me.Name).Titre
        Catch ex As Exception
        End Try
        Select Case e.Code
            Case 8
                ' For code 8 no message is shown when the window's title equals msgboxL(45).
                If Not Nom_capteur = msgboxL(45) Then MessageBox.Show(msgboxL(11) + vbCrLf + msgboxL(12), Nom_capteur, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                la1018.close()
            Case 12
                MessageBox.Show(msgboxL(13), Nom_capteur, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                la1018.close()
            ' Besides the message, which appears only while the window is visible, this code
            ' clears Form1.DT_Ouverture.
            Case 32769
                If Me.Visible Then MessageBox.Show(msgboxL(14), Nom_capteur, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                My.Forms.Form1.DT_Ouverture = Nothing
                la1018.close()
            Case 32770
                MessageBox.Show(msgboxL(15), Nom_capteur, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                la1018.close()
            Case Else
                ' Unlisted codes do not close la1018 here. Me.Close below raises FormClosing,
                ' which closes it.
                MessageBox.Show(msgboxL(51) & sender.ToString & vbCrLf & e.Description & vbCrLf & "(" & e.Code.ToString & ")" & vbCrLf & e.Type.ToString & vbCrLf & e.exception.Message.ToString, Nom_capteur, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select
        ' The form closes after every error, including unlisted codes, which are shown with full
        ' details. It is enabled first: a disabled window ignores Close.
        Me.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The raw value is displayed first, because conversion reads it back from T_EA_valeur_B.
    ''' Conversion also runs before logging, because Ajout_Log_EA records the converted text from
    ''' T_EA.
    ''' </summary>
    Private Sub la1018_SensorChange(ByVal e As Object, ByVal e1 As Phidgets.Events.SensorChangeEventArgs) Handles la1018.SensorChange
        T_EA_valeur_B(e1.Index).Text = CStr(e1.Value)
        conversion(CShort(e1.Index))
        If T_EA_log(e1.Index) = True Then
            Ajout_Log_EA(e1.Index.ToString)
        End If
    End Sub
    ''' <summary>
    ''' Applies a linear calibration to the displayed raw value: d1 * (raw + décalage) + d2. For
    ''' example, d1 = 2, raw "100", décalage 5 and d2 = 1 give 2 * 105 + 1 = 211, shown as "211.00".
    ''' </summary>
    Public Sub conversion(ByVal index As Short)
        Dim valeur_effet As Single
        ' The raw text is converted to a number by VB's mixed-type addition, so it must hold a
        ' numeric string.
        valeur_effet = T_EA_d1(index) * (T_EA_valeur_B(index).Text + T_EA_décalage(index)) + T_EA_d2(index)
        T_EA(index).Text = valeur_effet.ToString("0.00")
    End Sub
    ''' <summary>
    ''' e is the channel index as text. VB converts it back to an index wherever it is used for the
    ''' arrays.
    ''' </summary>
    Private Sub Ajout_Log_EA(ByVal e As String)
        Dim tim As Date
        Dim unite As String
        Dim nouvelle_ligne As DataRow = Log_Form.Dataset3.Log.NewRow
        nouvelle_ligne("Voie") = msgboxL(52) & e.ToString
        nouvelle_ligne("Libelle") = T_EA_txt(e).Text
        tim = DateTime.Now
        nouvelle_ligne("Ladate") = tim.ToString(msgboxL(16))
        unite = T_EA(e).Text
        ' The value is stored with a comma as its decimal separator, so "211.00" is logged as
        ' "211,00".
        unite = Replace(unite, "."c, ","c)
        nouvelle_ligne("Valeur") = unite
        Log_Form.Dataset3.Log.Rows.Add(nouvelle_ligne)
        ' Once the grid exists, its current cell is moved to the top-left cell and then cleared,
        ' which leaves no cell selected after the new row is added.
        If Log_Form.DataGridView2.Created = True Then
            Log_Form.DataGridView2.CurrentCell = Log_Form.DataGridView2.Item(0, 0)
            Log_Form.DataGridView2.CurrentCell = Nothing
        End If
        ' The row is always added to the in-memory table. It reaches a file only while recording
        ' is active.
        If fichier_LogE_actif Then
            ActiveLogIO_Log(tim)
        End If
    End Sub

    'on gére les changement d etat des inputs du Phidget
    Private Sub Data_input_InputChange(ByVal e As Object, ByVal e1 As Phidgets.Events.InputChangeEventArgs) Handles la1018.InputChange
        ' Events from inactive channels are ignored entirely, with no display and no log.
        If T_EL_actif(e1.Index) = True Then
            T_EL_valeur_B(e1.Index).Text = CStr(e1.Value)
            ' The shown state is the raw input corrected by the NO setting. True with msgboxL(63)
            ' (inverted contact), or False with any other setting, gives the msgboxL(17) state.
            If (e1.Value = True And T_EL_NO(e1.Index) = msgboxL(63)) Or (e1.Value = False And T_EL_NO(e1.Index) <> msgboxL(63)) Then
                T_EL_valeur_CAL(e1.Index).Text = msgboxL(17)
                T_EL(e1.Index).Hide()
                ' A counter channel (type msgboxL(66)) is not logged in this state. Every other
                ' type logs both states when its log flag is set.
                If Not T_EL_Type_capt(e1.Index) = msgboxL(66) Then
                    If T_EL_log(e1.Index) = True Then Ajout_Log_EL(e1.Index.ToString)
                End If
            Else
                T_EL_valeur_CAL(e1.Index).Text = msgboxL(18)
                T_EL(e1.Index).Show()
                If T_EL_Type_capt(e1.Index) = msgboxL(66) Then
                    ' Only the msgboxL(18) state counts pulses. With predivise 10, the ninth pulse
                    ' leaves T_EL_temp_CPT at 9, and the tenth adds 1 to the count, logs it and
                    ' resets the pre-counter. A predivise of 0 or 1 counts every pulse.
                    T_EL_temp_CPT(e1.Index) += 1
                    If T_EL_temp_CPT(e1.Index) >= T_EL_predivise(e1.Index) Then
                        ' Str puts a leading space before a positive number, so the count text
                        ' reads like " 5".
                        T_EL_valeur_CPT(e1.Index).Text = Str(Val(T_EL_valeur_CPT(e1.Index).Text) + 1)
                        T_EL_temp_CPT(e1.Index) = 0
                        If T_EL_log(e1.Index) = True Then Ajout_Log_EL(e1.Index.ToString)
                        data_input_Temps_Entre_Impulsion_valeur_CAL(CShort(e1.Index))
                    End If
                Else
                    If T_EL_log(e1.Index) = True Then Ajout_Log_EL(e1.Index.ToString)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts the time since the previous counted pulse into counts per hour: 3600000 ms divided
    ''' by the interval. A 2000 ms gap gives 1800.00. The static timestamp is shared by every
    ''' counter channel, and the parameter is not used.
    ''' </summary>
    Private Sub data_input_Temps_Entre_Impulsion_valeur_CAL(ByVal e As Short)
        Static last_time As Date = Now()
        Dim temps As TimeSpan = (Now() - last_time)
        last_time = Now()
        Dim val1 As Double = 3600000 / temps.TotalMilliseconds
        PuissanceCalc.Text = val1.ToString("0.00")
    End Sub

    'on gére les changement d etat des outputs du Phidget
    Private Sub data_input_OutputChange(ByVal e As Object, ByVal e1 As Phidgets.Events.OutputChangeEventArgs) Handles la1018.OutputChange
        ' This block, for active channels only, mirrors the output in the checkbox, shows or hides
        ' the indicator and logs the state.
        If T_SL_actif(e1.Index) = True Then
            T_SL_valeur_B(e1.Index).Checked = e1.Value
            If (e1.Value = True And T_SL_NO(e1.Index) = msgboxL(63)) Or (e1.Value = False And T_SL_NO(e1.Index) <> msgboxL(63)) Then
                T_SL_valeur_CAL(e1.Index).Text = msgboxL(17)
                T_SL(e1.Index).Hide()
                If T_SL_log(e1.Index) = True Then Ajout_Log_SL(e1.Index.ToString)
            Else
                T_SL_valeur_CAL(e1.Index).Text = msgboxL(18)
                T_SL(e1.Index).Show()
                If T_SL_log(e1.Index) = True Then Ajout_Log_SL(e1.Index.ToString)
            End If
        End If
        ' This block runs for every channel, active or not, and keeps the state text and
        ' T_SL_valeur_CAL_Boo in step with the corrected output state.
        If (e1.Value = True And T_SL_NO(e1.Index) = msgboxL(63)) Or (e1.Value = False And T_SL_NO(e1.Index) <> msgboxL(63)) Then
            T_SL_valeur_CAL(e1.Index).Text = msgboxL(17)
            T_SL_valeur_CAL_Boo(e1.Index).Checked = False
        Else
            T_SL_valeur_CAL(e1.Index).Text = msgboxL(18)
            T_SL_valeur_CAL_Boo(e1.Index).Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a row for a digital input. Counter channels record their count and msgboxL(78)
    ''' channels record their state text. For any other type the Valeur column is left unset.
    ''' </summary>
    Private Sub Ajout_Log_EL(ByVal e As String)
        Dim tim As Date
        Dim nouvelle_ligne As DataRow = Log_Form.Dataset3.Log.NewRow
        nouvelle_ligne("Voie") = msgboxL(77) & e.ToString
        nouvelle_ligne("Libelle") = T_EL_txt(e).Text
        tim = DateTime.Now
        nouvelle_ligne("Ladate") = tim.ToString(msgboxL(16))
        If T_EL_Type_capt(e) = msgboxL(66) Then
            nouvelle_ligne("Valeur") = T_EL_valeur_CPT(e).Text
        End If
        If T_EL_Type_capt(e) = msgboxL(78) Then
            nouvelle_ligne("Valeur") = T_EL_valeur_CAL(e).Text
        End If
        Log_Form.Dataset3.Log.Rows.Add(nouvelle_ligne)
        If Log_Form.DataGridView2.Created = True Then
            Log_Form.DataGridView2.CurrentCell = Log_Form.DataGridView2.Item(0, 0)
            Log_Form.DataGridView2.CurrentCell = Nothing
        End If
        If fichier_LogE_actif Then
            ActiveLogIO_Log(tim)
        End If
    End Sub

    ''' <summary>
    ''' Builds a row for a digital output. The recorded value is the state text that
    ''' data_input_OutputChange set just before.
    ''' </summary>
    Private Sub Ajout_Log_SL(ByVal e As String)
        Dim tim As Date
        Dim nouvelle_ligne As DataRow = Log_Form.Dataset3.Log.NewRow
        nouvelle_ligne("Voie") = msgboxL(79) & e.ToString
        nouvelle_ligne("Libelle") = T_SL_txt(e).Text
        tim = DateTime.Now
        nouvelle_ligne("Ladate") = tim.ToString(msgboxL(16))
        nouvelle_ligne("Valeur") = T_SL_valeur_CAL(e).Text
        Log_Form.Dataset3.Log.Rows.Add(nouvelle_ligne)
        If Log_Form.DataGridView2.Created = True Then
            Log_Form.DataGridView2.CurrentCell = Log_Form.DataGridView2.Item(0, 0)
            Log_Form.DataGridView2.CurrentCell = Nothing
        End If
        If fichier_LogE_actif Then
            ActiveLogIO_Log(tim)
        End If
    End Sub

    ''' <summary>
    ''' Called after a row has been added while recording is active. A file name is serial + "_" +
    ''' date text + "_n" + Str(number) + ".xml", so number 1 gives "..._n 1.xml" because of Str's
    ''' leading space.
    ''' </summary>
    Private Sub ActiveLogIO_Log(ByVal t As Date)
        Dim nom_fichier As String
        nom_fichier = Aff_Num_serie.Text + "_" + t.ToString(msgboxL(57)) + "_n" + Str(Num_fichier_log) + ".xml"
        ' A name change means the date part from msgboxL(57) has rolled over, or that recording has
        ' just started. A finished table is flushed to the old file and optionally e-mailed, and
        ' numbering restarts at 1. The row just added is the new file's first: it is kept aside
        ' meanwhile.
        If fichier_logE_en_cours <> nom_fichier Then
            ' ItemArray copies the values, so they survive the Clear below.
            Dim premiere_ligne() As Object = Log_Form.Dataset3.Log.Rows(Log_Form.Dataset3.Log.Rows.Count - 1).ItemArray
            Log_Form.Dataset3.Log.Rows.RemoveAt(Log_Form.Dataset3.Log.Rows.Count - 1)
            ' On the first call after recording starts, no file is open yet. Nothing is written,
            ' and older rows in the table are discarded.
            If fichier_logE_en_cours <> String.Empty Then
                ' WriteXml saves all of Dataset3 to the file and overwrites what a previous write
                ' put there.
                Log_Form.Dataset3.WriteXml(IO.Path.Combine(My.Forms.Form1.Chemin_Log, fichier_logE_en_cours))
                If My.Forms.Form1.envoi_email = "Oui" Then
                    envoi_email_log(fichier_logE_en_cours)
                End If
            End If
            Log_Form.Dataset3.Log.Clear()
            Log_Form.Dataset3.Log.Rows.Add(premiere_ligne)
            Num_fichier_log = 1
            nom_fichier = Aff_Num_serie.Text + "_" + t.ToString(msgboxL(57)) + "_n" + Str(Num_fichier_log) + ".xml"
            fichier_logE_en_cours = nom_fichier
        Else
            ' The static counter is shared by all channels and kinds. The file is rewritten on
            ' every tenth row, so up to nine recent rows exist only in memory.
            Static Compteur_Ligne_log As Short = 0
            Compteur_Ligne_log += 1
            If Compteur_Ligne_log > 9 Then
                Log_Form.Dataset3.WriteXml(IO.Path.Combine(My.Forms.Form1.Chemin_Log, fichier_logE_en_cours))
                Compteur_Ligne_log = 0
                Dim fInfo As FileInfo = My.Computer.FileSystem.GetFileInfo(IO.Path.Combine(My.Forms.Form1.Chemin_Log, fichier_logE_en_cours))
                ' longueur_log is a byte limit parsed with Val. Once the file is larger, it is
                ' e-mailed as written and its number is bumped. The table is then emptied, so the
                ' next file starts with the next row.
                If fInfo.Length > Val(My.Forms.Form1.longueur_log) Then
                    If My.Forms.Form1.envoi_email = "Oui" Then
                        envoi_email_log(fichier_logE_en_cours)
                    End If
                    Num_fichier_log = Num_fichier_log + 1
                    fichier_logE_en_cours = Aff_Num_serie.Text + "_" + t.ToString(msgboxL(57)) + "_n" + Str(Num_fichier_log) + ".xml"
                    Log_Form.Dataset3.Log.Clear()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the log file as an attachment named after the file. SendAsync returns at once.
    ''' </summary>
    Private Sub envoi_email_log(ByVal nom_file As String)
        Dim mailMsg As New MailMessage(My.Forms.Form1.smtp_mail_from, My.Forms.Form1.smtp_mail_to)
        Dim smtpClient As New SmtpClient(My.Forms.Form1.smtp_server)
        Dim attachFile As New Attachment(IO.Path.Combine(My.Forms.Form1.Chemin_Log, nom_file))
        attachFile.Name = nom_file.ToString
        mailMsg.Attachments.Add(attachFile)
        mailMsg.Subject = msgboxL(19) & nom_file.ToString
        mailMsg.BodyEncoding = System.Text.Encoding.UTF8
        mailMsg.Body = msgboxL(20)
        AddHandler smtpClient.SendCompleted, AddressOf smtp_SendCompleted
        ' The message is passed as the user state so that smtp_SendCompleted can dispose of it. A
        ' handler is attached to each new client.
        smtpClient.SendAsync(mailMsg, mailMsg)
    End Sub

    Public Sub smtp_SendCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' The send has ended: the message, with its attachment's file, and the client are released.
        CType(e.UserState, MailMessage).Dispose()
        CType(sender, SmtpClient).Dispose()
    End Sub

#End Region

    Private Sub affichage_log(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        Try
            ' Opens the log folder with the shell. Any failure is reported rather than raised.
            Process.Start(My.Forms.Form1.Chemin_Log)
        Catch ex As Exception
            MsgBox(msgboxL(92) & ex.Message + msgboxL(93) + sender.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Requires the selected configuration to be in Config_Carte. FindStringExact gives -1 for a
    ''' missing name, and that leads to the message.
    ''' </summary>
    Private Sub affichage_Config(ByVal sender As Object, ByVal e As EventArgs) Handles ModiferToolStripMenuItem.Click, Config_bouton.Click
        Config_Carte.SelectedIndex = Config_Carte.FindStringExact(Config_selectionnee)
        If Config_Carte.SelectedIndex < 0 Then
            MsgBox(Config_selectionnee + msgboxL(70) & msgboxL(9) & vbCrLf & vbCrLf & msgboxL(21))
        Else
            ' Form2 is shown modally beside this window and shares its dataviews and Form1's
            ' dataset. All three channel groups are reloaded after it closes, so edits show at
            ' once.
            Dim widget As New Form2
            widget.Top = Me.Top + 23
            widget.Left = Me.Left + 450
            widget.dataview10 = Me.dataview10
            widget.dataview11 = Me.dataview11
            widget.dataset120 = My.Forms.Form1.DS_F1
            widget.StartPosition = FormStartPosition.Manual
            widget.Anchor = AnchorStyles.Left
            widget.Form10 = Me
            widget.ShowDialog()
            charge_config_EA()
            charge_config_EL()
            charge_config_SL()
        End If
    End Sub

    Private Sub Selection_config(ByVal sender As Object, ByVal e As EventArgs)
        ' VB compares Nothing equal to an empty string, so an empty name does nothing.
        If Config_selectionnee <> Nothing Then
            Config_Carte.SelectedIndex = Config_Carte.FindStringExact(Config_selectionnee)
            If Config_Carte.SelectedIndex > -1 Then
                charge_config_EA()
                charge_config_EL()
                charge_config_SL()
            Else
                MsgBox(Config_selectionnee + msgboxL(70) & msgboxL(9) & vbCrLf & vbCrLf & msgboxL(21))
            End If
        End If
    End Sub

    Private Sub Ajout_Config(ByVal sender As Object, ByVal e As EventArgs) Handles CréerToolStripMenuItem.Click, New_Configuration.Click
        ' InputBox returns an empty string on Cancel, and the unchanged default text also cancels.
        Dim Nom_Config As String = InputBox(msgboxL(22), msgboxL(23), msgboxL(24), Me.Left + 400, Me.Top + 100)
        If Nom_Config = Nothing Or Nom_Config = msgboxL(24) Then Exit Sub
        ' DataView.Find looks up the view's sort key. A match means the name is taken, and nothing
        ' is created.
        If My.Forms.Form1.DV_Config_Titre.Find(Nom_Config) >= 0 Then
            MsgBox(msgboxL(25))
            Exit Sub
        Else
            Config_selectionnee = Nom_Config
            Init_config(Nom_Config)
        End If
        ' A real attached board is linked to the new configuration in its Carte row, and the
        ' dataset is saved. Simulated windows only switch their selection.
        If Not simulation And la1018.Attached Then
            Dim R As Dataset1.CarteRow = My.Forms.Form1.DS_F1.Carte.FindByNum_serie(CStr(la1018.SerialNumber))
            If Not R Is Nothing Then
                R.Id_Config = Nom_Config
                My.Forms.Form1.DS_F1.AcceptChanges()
                My.Forms.Form1.DS_F1.WriteXml(My.Forms.Form1.XML_file_path_Loc)
            End If
        End If
        Config_Carte.Text = Nom_Config
        Config_Carte.SelectedIndex = Config_Carte.FindStringExact(Config_selectionnee)
        charge_config_EA()
        charge_config_EL()
        charge_config_SL()
    End Sub

    ''' <summary>
    ''' Adds the configuration's rows: one header plus eight rows for each of the msgboxL(52),
    ''' msgboxL(77) and msgboxL(79) groups, 25 in all, with the same default settings. The dataset
    ''' is then saved to Form1's XML file.
    ''' </summary>
    Private Sub Init_config(ByVal Nom_config_init As String)
        Dim titre As String = "AOI4-0"
        Dim Ligne_old As String = ""
        Dim Ligne_New As String = "AOI4-0" & Nom_config_init
        Dim message As String = msgboxL(27)
        Dim Choix As Short = 0
        Dim def As Short = 2
        Dim mode As Short = 1
        ' The header row uses Type "AOI4-0". The menus below list configurations by this
        ' value.
        My.Forms.Form1.DS_F1.Config.AddConfigRow(Nom_config_init, titre, Ligne_old, Ligne_New, message, Choix, False, False, def, "Non", mode, False)
        Dim i As Short = 0
        For i = 0 To 7
            titre = msgboxL(52)
            Ligne_old = Str(i)
            ' The label combines a 1-based number with the 0-based index. Both go through Str, so
            ' each gets a leading space.
            Ligne_New = msgboxL(28) + Str(i + 1) & ", " & msgboxL(29) + Str(i) & ")"
            My.Forms.Form1.DS_F1.Config.AddConfigRow(Nom_config_init, titre, Ligne_old, Ligne_New, message, Choix, False, False, def, "Non", mode, False)
        Next
        For i = 0 To 7
            titre = msgboxL(77)
            Ligne_old = Str(i)
            Ligne_New = msgboxL(30) + Str(i + 1) & ", " & msgboxL(29) + Str(i) & ")"
            My.Forms.Form1.DS_F1.Config.AddConfigRow(Nom_config_init, titre, Ligne_old, Ligne_New, message, Choix, False, False, def, "Non", mode, False)
        Next
        For i = 0 To 7
            titre = msgboxL(79)
            Ligne_old = Str(i)
            Ligne_New = msgboxL(31) + Str(i + 1) & ", " & msgboxL(29) + Str(i) & ")"
            My.Forms.Form1.DS_F1.Config.AddConfigRow(Nom_config_init, titre, Ligne_old, Ligne_New, message, Choix, False, False, def, "Non", mode, False)
        Next
        My.Forms.Form1.DS_F1.Config.AcceptChanges()
        My.Forms.Form1.DS_F1.WriteXml(My.Forms.Form1.XML_file_path_Loc)
        Config_Carte.Refresh()
    End Sub

    ''' <summary>
    ''' This handler and the next one both run on the same DropDownOpening. Each time the menu
    ''' opens, they rebuild the delete and load submenus from the current header rows.
    ''' </summary>
    Private Sub combodeployer_config(ByVal sender As Object, ByVal e As EventArgs) Handles ConfigToolStripMenuItem.DropDownOpening
        SupprimerToolStripMenuItem.DropDownItems.Clear()
        For Each w As DataRow In My.Forms.Form1.DS_F1.Config
            If w("Type").ToString = "AOI4-0" Then
                Dim monItem As ToolStripItem = SupprimerToolStripMenuItem.DropDownItems.Add(w("Id_Config").ToString, Nothing, AddressOf Supprimer_config)
                monItem.Name = w("Id_Config").ToString
                monItem.Text = w("Id_Config").ToString
            End If
        Next
    End Sub

    Private Sub combodeployer_config_OK(ByVal sender As Object, ByVal e As EventArgs) Handles ConfigToolStripMenuItem.DropDownOpening
        ChargerToolStripMenuItem.DropDownItems.Clear()
        For Each w As DataRow In My.Forms.Form1.DS_F1.Config
            If w("Type").ToString = "AOI4-0" Then
                Dim monItem1 As ToolStripItem = ChargerToolStripMenuItem.DropDownItems.Add(w("Id_Config").ToString, Nothing, AddressOf Choix_config)
                monItem1.Name = w("Id_Config").ToString
                monItem1.Text = w("Id_Config").ToString
                ' Configurations whose Systeme flag is True are listed but cannot be chosen.
                If w("Systeme") = True Then monItem1.Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Deletion is refused while any open window uses the configuration or any Carte row is linked
    ''' to it. The first match stops the check.
    ''' </summary>
    Private Sub Supprimer_config(ByVal sender As Object, ByVal e As EventArgs)
        ' The menu item's text is the configuration name set in combodeployer_config.
        Dim nom_cfg As String = sender.ToString
        For Each this As Interface1 In My.Forms.Form1.LesFenetres.Values
            If this.Config_selectionnee = nom_cfg Then
                MsgBox(msgboxL(32) + Chr(13) + nom_cfg + Chr(13) + msgboxL(33) + Chr(13) + this.Text + Chr(13), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next
        For Each d As Dataset1.CarteRow In My.Forms.Form1.DS_F1.Carte
            If d.Id_Config = nom_cfg Then
                MsgBox(msgboxL(32) + Chr(13) + nom_cfg + Chr(13) + msgboxL(34) + Chr(13) & d.Num_serie & Chr(13), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next
        If MsgBox(msgboxL(35) & nom_cfg, MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Me.dataview10.Table = My.Forms.Form1.DS_F1.Config
            ' Single quotes are doubled so that a name containing a quote still forms a valid
            ' RowFilter literal.
            Dim Filtre As String = "Id_Config='" & Replace(nom_cfg, "'", "''") & "'"
            dataview10.RowFilter = Filtre
            For Each w As DataRowView In Me.dataview10
                w.Delete()
            Next
            ' AcceptChanges removes the deleted rows before the dataset is saved. The view's
            ' filter then goes back to this window's current configuration.
            My.Forms.Form1.DS_F1.Config.AcceptChanges()
            My.Forms.Form1.DS_F1.WriteXml(My.Forms.Form1.XML_file_path_Loc)
            Filtre = "Id_Config='" & Replace(Config_selectionnee, "'", "''") & "'"
            dataview10.RowFilter = Filtre
        End If
    End Sub


#Region "Fenêtre de la carte"

    ''' <summary>
    ''' Le titre de la fenêtre, qui nomme la carte affichée.
    ''' </summary>
    Public Property Titre() As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

    ''' <summary>
    ''' Fenêtre simulée : aucune carte n'est ouverte, les huit voies de chaque groupe suivent la
    ''' configuration choisie, sinon celle par défaut.
    ''' </summary>
    Public Sub Demarrer_simulation(ByVal nom As String)
        ' No board is opened. The window simply shows the given name and the msgboxL(45) status,
        ' then loads a configuration.
        simulation = True
        Aff_Num_serie.Text = nom
        TxtStatut.Text = msgboxL(45)
        If Config_selectionnee = Nothing Then Config_selectionnee = "INI"
        Config_Carte.SelectedIndex = Config_Carte.FindStringExact(Config_selectionnee)
        charge_config_EA()
        charge_config_EL()
        charge_config_SL()
    End Sub

    ''' <summary>
    ''' Affecte la carte attachée à la fenêtre : la configuration liée à la carte enregistrée, sinon
    ''' celle déjà choisie ou la configuration par défaut, est chargée et la fenêtre devient
    ''' utilisable.
    ''' </summary>
    Private Sub Affecter_Carte()
        ' The configuration stored for this serial number takes priority, then the one already
        ' chosen, then "INI". If the name is not in Config_Carte, the list is left with no
        ' selection.
        Dim R As Dataset1.CarteRow = My.Forms.Form1.DS_F1.Carte.FindByNum_serie(CStr(la1018.SerialNumber))
        If Not R Is Nothing AndAlso Not R.IsId_ConfigNull AndAlso R.Id_Config <> String.Empty Then
            Config_selectionnee = R.Id_Config
        ElseIf Config_selectionnee = Nothing Then
            Config_selectionnee = "INI"
        End If
        Config_Carte.SelectedIndex = Config_Carte.FindStringExact(Config_selectionnee)
        charge_config_EA()
        charge_config_EL()
        charge_config_SL()
        ' The window becomes usable only after the configuration is loaded.
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Inverse l'état de la sortie logique index de la carte; la fenêtre suit quand la carte
    ''' renvoie le changement.
    ''' </summary>
    Public Sub SL_Action(ByVal index As Integer)
        ' Only the board state changes here. The display is updated by data_input_OutputChange
        ' when the board reports the change.
        la1018.outputs(index) = Not la1018.outputs(index)
    End Sub

    Private Sub Bouton_SL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bouton_SL0.Click, Bouton_SL1.Click, Bouton_SL2.Click, Bouton_SL3.Click, Bouton_SL4.Click, Bouton_SL5.Click, Bouton_SL6.Click, Bouton_SL7.Click
        ' The button's position in B_SL gives the output index.
        SL_Action(Array.IndexOf(B_SL, sender))
    End Sub

    ''' <summary>
    ''' Choix d'une configuration dans la liste de la fenêtre ou dans le sous-menu Utiliser.
    ''' </summary>
    Private Sub Choix_config(ByVal sender As Object, ByVal e As EventArgs) Handles Config_Carte.SelectionChangeCommitted
        ' Called by the list, whose selected item gives the name, or by a load-menu item, whose
        ' text is the name.
        If sender Is Config_Carte Then
            Config_selectionnee = Config_Carte.GetItemText(Config_Carte.SelectedItem)
        Else
            Config_selectionnee = sender.ToString
        End If
        Selection_config(sender, e)
    End Sub

    Private Sub Voir_log(ByVal sender As Object, ByVal e As EventArgs) Handles VoirLeLogToolStripMenuItem.Click
        Log_Form.Show()
        Log_Form.BringToFront()
    End Sub

    Private Sub Demarrer_enregistrement(ByVal sender As Object, ByVal e As EventArgs) Handles DémarrerLenregistementToolStripMenuItem.Click
        ' Only sets the flag. The first file is named by ActiveLogIO_Log at the next logged
        ' change.
        fichier_LogE_actif = True
        DémarrerLenregistementToolStripMenuItem.Checked = True
    End Sub

    Private Sub Quitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Quitter.Click
        Close()
    End Sub

    ''' <summary>
    ''' La carte est fermée, la fenêtre de log avec elle, et la fenêtre quitte la liste des
    ''' fenêtres et les menus Fenêtres.
    ''' </summary>
    Private Sub Interface1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' This also runs on the error path, so la1018 is closed whatever made the window close.
        la1018.close()
        Log_Form.jeferme = True
        Log_Form.Close()
        ' The window is removed from LesFenetres first, so the loop below only updates the other
        ' windows' menus, each keyed by this window's Name.
        My.Forms.Form1.LesFenetres.Remove(Name)
        My.Forms.Form1.ToolStripMenuItem17.DropDownItems.RemoveByKey(Name)
        For Each f As Interface1 In My.Forms.Form1.LesFenetres.Values
            f.F_ToolStripMenuItem.DropDownItems.RemoveByKey(Name)
        Next
    End Sub

#End Region

End Class
