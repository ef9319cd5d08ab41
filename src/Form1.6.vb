Imports Microsoft.Win32
Imports Phidgets
Imports Phidgets.Events
Imports System.IO
Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend id_appli As String
    Friend date_appli As String
    Friend time_next_connexion As Date

    Private table As DataTable

    Private ci_fr As CultureInfo
    Private ci_uk As CultureInfo
    Private ci_de As CultureInfo
    Private traduc() As String

    Friend langue_actuelle As String


#Region "Menu Connect"
    Private Sub Connect_local(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        connect.local_cnx = True
        Dim flag As Boolean = False

        ' e is late-bound, and its Text picks the path. The "Local" item connects at once without
        ' showing the dialog.
        If e.Text = "Local" Then
            connect.go_cnx = True
            flag = True
        Else
            ' Charge le menu
            connect.ShowDialog()
        End If

        ' Si on lance la connexion
        If connect.go_cnx = True Then

            ' Val gives 0 for empty or non-numeric text, so such input, or the "Local" item, opens
            ' whichever board is found first.
            If Val(connect.Carte.Text) = 0 Or flag = True Then
                Dim name_Interf As String = affiche_interface(traduc(14))
                Interface1s.Item(name_Interf).Enabled = False
                Interface1s.Item(name_Interf).phidget.open()

            Else
                Dim name_interf As String = affiche_interface(connect.Carte.Text)
                Try
                    Interface1s.Item(name_interf).Enabled = False
                    Interface1s.Item(name_interf).phidget.open(CInt(connect.Carte.Text))

                Catch ex As Phidgets.PhidgetException
                    Dim message As String
                    Dim caption As String = "PhidgetException"
                    ' Each code gets its own translated warning. For 8 and 32770, ifKit is also
                    ' closed.
                    Select Case ex.Code
                        Case 8
                            message = traduc(15) & vbCrLf & "Close clean current Wizard." & vbCrLf & " Please re-open it"
                            MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            ifKit.close()
                        Case 12
                            message = traduc(16)
                            MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Case 32769
                            message = traduc(17)
                            MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Case 32770
                            message = traduc(18)
                            MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            ifKit.close()
                        Case Else
                            message = "Error attaching:" & vbCrLf & e.ToString & vbCrLf & "Error description:" & ex.Description + vbCrLf + vbCrLf + "Error code " + ex.Code.ToString() + vbCrLf + "Error type: " + ex.Type.ToString() & vbCrLf
                            MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Select

                    ' The window is closed after every PhidgetException, whatever the code. A
                    ' general exception leaves it open.
                    Interface1s.Item(name_interf).Close()

                Catch ex As Exception
                    Dim message As String = "Exception:" & ex.Data.ToString & vbCrLf & ex.Message.ToString & vbCrLf + vbCrLf + "Error: "
                    MessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Try
            End If
        End If
    End Sub

    Private Sub Connect_internet(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        connect.local_cnx = False
        connect.ShowDialog()
        ' Si on lance la connexion
        If connect.go_cnx = True Then

            ' Remote opens are throttled to one every 25 seconds. An attempt 20 s after the last
            ' stamp is refused, and one 25 s after goes through.
            If DateDiff(DateInterval.Second, time_next_connexion, Now) < 25 Then
                MsgBox(traduc(19))
            Else
                ' Nothing is Date.MinValue, so the next check from this menu always passes. Only
                ' Disconnect stamps the time with Now.
                time_next_connexion = Nothing
                If connect.IP.Text.Length < 1 Or Val(connect.Port.Text.ToString) < 1 Then
                    MsgBox(traduc(20))
                Else
                    If Val(connect.Carte.Text) = 0 Then
                        Dim name As String = affiche_interface(traduc(21))
                        Interface1s.Item(name).Enabled = True
                        Interface1s.Item(name).phidget.open(connect.IP.Text, CInt(connect.Port.Text), connect.mdp.Text)
                    Else
                        Dim name As String = affiche_interface(connect.Carte.Text)
                        Interface1s.Item(name).Enabled = True
                        Interface1s.Item(name).phidget.open(Val(connect.Carte.Text), connect.IP.Text, CInt(connect.Port.Text), connect.mdp.Text)
                    End If
                End If
            End If
        End If
    End Sub
#End Region

    Private Sub traduc_Unload(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' Static keeps the counter between calls, so each unload gets a new name ending in 1, 2, 3
        ' and so on.
        Static traduc_unload_aux As Integer = 0
        traduc_unload_aux = traduc_unload_aux + 1
        Dim name As String = affiche_interface(traduc(22) & traduc_unload_aux.ToString)
        Interface1s.Item(name).traduc_Unload(traduc(22) & traduc_unload_aux.ToString)
    End Sub

    Friend Sub Disconnect(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' e.ToString is the board serial and is the key of the Carte row.
        Dim fond_row As Dataset1.CarteRow = DS_F1.Carte.FindBy_row(e.ToString)


        If fond_row Is Nothing Then
            ' Si row n'existe pas
            MessageBox.Show(traduc(23), traduc(24))
            Return

        Else
            ' A row is usable only if Verrou is set or it has a positive port. Otherwise there is
            ' no way to reach the board.
            If (fond_row("Verrou") = False) And (Val(fond_row.Port) <= 0) Then
                ' Si ce qu'il y a dans la DB est faux
                MessageBox.Show(traduc(25), traduc(24))
                Return
            End If
        End If

        'test si déjà connecter:
        For Each w As Interface1 In Interface1s.Values
            ' A board already shown in a window is recognised by its title, which is traduc(13)
            ' followed by the serial. Any change to that title format breaks this check.
            If traduc(13) & e.ToString = w.Text Then
                'Si on est dans l'inteface qu'on tente de se reconnecté:
                MessageBox.Show(traduc(26), traduc(27))
                Return
            End If
        Next

        If fond_row("Verrou") = False Then
            ' This throttle applies only to remote rows. Rows with Verrou set open locally and
            ' skip it.
            If DateDiff(DateInterval.Second, time_next_connexion, Now) < 25 Then
                MsgBox(traduc(28))
                Return
            Else
                ' The time is stamped before the address and port are checked, so an attempt
                ' rejected for a bad address still starts the 25-second wait.
                time_next_connexion = Now
                If fond_row.Adresse.Length < 1 Or Val(fond_row.Port) < 1 Then
                    MsgBox(traduc(29))
                    Return
                End If
            End If
        End If


        Dim name_interf As String = affiche_interface(e.ToString)
        Try
            ' Verrou set means the board is opened locally by serial. When it is clear, the board
            ' is opened remotely with the row's address, port and password.
            If fond_row("Verrou") = False Then
                Interface1s.Item(name_interf).Enabled = True
                Interface1s.Item(name_interf).phidget.open(CInt(e.ToString), fond_row.Adresse, fond_row.Port, fond_row.MdP)
            Else
                Interface1s.Item(name_interf).Enabled = False
                Interface1s.Item(name_interf).phidget.open(CInt(e.ToString))

            End If

        Catch ex As Phidgets.PhidgetException
            If ex.Code = 12 Then
                MessageBox.Show("This device is already open.", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                MessageBox.Show(traduc(26), traduc(27), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Interface1s.Item(name_interf).close()
            Else
                Dim message As String = "Error attaching:" & vbCrLf & ex.Message.ToString & vbCrLf + vbCrLf + "Error code " + ex.Code.ToString() + vbCrLf + "Error description:" + ex.Description.ToString + vbCrLf + "Error type: " + ex.Type.ToString()
                MessageBox.Show(message, "Attach error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            ' A serial that is not numeric makes CInt throw, and it ends up here. The window is
            ' then left open.
            Dim message As String = "Error attaching:" & vbCrLf & ex.Message.ToString
            MessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


#Region "Menu Tool / Options"
    Private Sub Menu_option(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        ' The menu is rebuilt on every opening, so repeated openings never duplicate the board
        ' entries.
        Tool_Option_bis.DropDownItems.Clear()
        Tool_Option_bis.DropDownItems.Add(traduc(32), Nothing, AddressOf Option_com_click)
        Tool_Option_bis.DropDownItems.Add(traduc(38), Nothing, AddressOf Option_DB_click)
        Tool_Option_bis.DropDownItems.Add(ToolStripSeparator_option)

        ' faire la liste des device dans menu
        Dim table As New DataView
        table.Table = Gest_DB1.Carte
        table.Sort = "Nom"

        Dim row As DataRowView
        For Each row In table

            ' Each board item is named after its Nom, so a handler can tell the items apart by
            ' Name.
            Dim item As ToolStripItem = Tool_Option_bis.DropDownItems.Add(row("Nom").ToString(), Nothing, AddressOf Tool_Option_bis_click)
            item.Name = row("Nom").ToString()
            item.Text = row("Nom").ToString()

        Next
    End Sub

    Private Sub Menu_Option_traduc(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        Charge_traduc()
    End Sub

    Private Sub Tool_Option_DB(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        table_carte.ShowDialog(Me)

    End Sub

    Private Sub Tool_Option_com(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        Dim com As New Form3
        Dim adresse_com As String = String.Empty

        ' Get file to open with a dialog box
        opf.Filter = traduc(12)
        opf.FilterIndex = 1 ' Initial file filter.
        opf.RestoreDirectory = True
        opf.FileName = String.Empty
        opf.Multiselect = True


        opf.ShowDialog()
        adresse_com = opf.FileName

        ' A cancelled dialog leaves FileName empty, and then nothing is loaded.
        If adresse_com = String.Empty Then
            Exit Sub
        End If

        ' recup carte from data

        com.Data_set.ReadXmlSchema(opf.FileNames(0))
        ' The schema comes from the first selected file only.
        table = com.Data_set.Tables(0)

        If e.Name.ToString = "Ouvrir" = False Then
        End If


        Dim count As Int16 = opf.FileNames.GetLength(0)
        com.Text = opf.SafeFileNames(0)
        Dim i As Int16
        ' Every selected file is merged into the same table, so all of them must fit the first
        ' file's schema.
        For i = 0 To count - 1
            table.ReadXml(opf.FileNames(i))
        Next

        com.CarteDataGridView.DataSource = com.Data_set.Tables(0)
        ' The loaded-data window opens offset from the main form, 23 down and 450 across.
        com.Top = Me.Top + 23
        com.Left = Me.Left + 450
        com.WindowState = FormWindowState.Normal
        com.Show()

        com.Focus()
    End Sub
#End Region
#Region "Menu Tool"

    Private Sub Menu_Manual(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' date_appli is parsed with the current culture and must hold a valid date, or CDate
        ' throws.
        Dim Pres = CDate(date_appli)
        Dim Phidget_ProgramInfo As String

        Phidget_ProgramInfo = "Acquisition" & vbCrLf & String.Format("Version {0}.{1}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision) & vbCrLf & "Date : " & CStr(Pres) & vbCrLf

        MsgBox(Phidget_ProgramInfo, MsgBoxStyle.OkOnly, traduc(30))

    End Sub

    Private Sub Display_Module(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        Interactions_Modules.Show()
    End Sub

    Private Sub Menu_log(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        logic.ShowDialog(Me)
    End Sub

    Private Sub Version_Phidget(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        MsgBox(Phidget.LibraryVersion.ToString)
    End Sub

    Private Sub Pin_window(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        Dim bidouille As Boolean

        bidouille = Me.TopMost
        ' TopMost is toggled, and the button colour shows the state: GreenYellow when pinned,
        ' Silver when not.
        If bidouille = False Then
            Me.TopMost = True
            ItemPin.BackColor = Color.GreenYellow
        Else
            Me.TopMost = False
            ItemPin.BackColor = Color.Silver
        End If


    End Sub
#End Region

    Private Sub Menu_help(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' The topic appli.htm is opened inside the help file at path_aide.
        Help.ShowHelp(Nothing, path_aide, HelpNavigator.Topic, "appli.htm")
    End Sub

#Region "Menu lang"
    Private Sub set_lang_fr(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        ToolStripLanguage.Image = My.Resources.flag_fr_png_16

        Thread.CurrentThread.CurrentUICulture = ci_fr

        langue_actuelle = "Francais"


        Menu_trad_0()

        ' The HKCU subkey named id_appli must already exist. OpenSubKey opens it writable but does
        ' not create it.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(id_appli, True)
        ' The stored value is the language name, not a culture code.
        key.SetValue("Langue", langue_actuelle)
        key.Flush()

    End Sub

    Private Sub set_lang_uk(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        ToolStripLanguage.Image = My.Resources.flag_uk_png_16

        Thread.CurrentThread.CurrentUICulture = ci_uk

        langue_actuelle = "Anglais"


        Menu_trad_0()

        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(id_appli, True)
        key.SetValue("Langue", langue_actuelle)
        key.Flush()
    End Sub

    Private Sub set_lang_nl(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        ToolStripLanguage.Image = My.Resources.flag_de_png_16

        ' This handler selects ci_de and saves "Allemand".
        Thread.CurrentThread.CurrentUICulture = ci_de
        langue_actuelle = "Allemand"

        Menu_trad_0()

        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(id_appli, True)
        key.SetValue("Langue", langue_actuelle)
        key.Flush()
    End Sub


#End Region

End Class
