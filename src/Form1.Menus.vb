' Handles the main window's menus: opening Phidget boards locally, over the network or from the
' saved board table, opening simulation windows, viewing XML data files and the log, and switching
' the interface language. Each open first gets a window key from affiche_interface, then calls
' open on that window's la1018 from the LesFenetres collection; a PhidgetException closes the
' window in most cases. The two network paths share heure_derniere_connexion, which allows at most
' one remote attempt every 25 seconds. A language change sets the thread's UI culture, then
' Menu_trad_0 and Charge_traduc reload every text, so the culture must be set before they run.
Imports Microsoft.Win32
Imports Phidgets
Imports Phidgets.Events
Imports System.IO
Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used as the registry subkey path under HKEY_CURRENT_USER where the chosen language is
    ''' stored.
    ''' </summary>
    Friend id_appli As String
    ''' <summary>
    ''' Parsed with CDate for the About box, so it must hold a date the current culture can read.
    ''' </summary>
    Friend date_appli As String
    ''' <summary>
    ''' Shared throttle for Connect_internet and Connecter_carte. Until it is first set it holds
    ''' Date's default value, so the first remote attempt always passes the 25-second check.
    ''' </summary>
    Friend heure_derniere_connexion As Date

    ''' <summary>
    ''' Holds the first table of the last set of files loaded by Tool_Option_fichiers.
    ''' </summary>
    Private table As DataTable

    Private ci_fr As CultureInfo
    Private ci_uk As CultureInfo
    Private ci_de As CultureInfo
    ''' <summary>
    ''' Filled by Charge_traduc with entries 0 to 38; any index used here must fall in that range.
    ''' </summary>
    Private traduc() As String
    ''' <summary>
    ''' A new dialog is created for each connection, so no earlier entries are kept between
    ''' attempts.
    ''' </summary>
    Private connect As Connexion

    Friend langue_actuelle As String


#Region "Menu Connect"
    ''' <summary>
    ''' e is the clicked menu item, read late-bound through its Text; the item whose text is "Local"
    ''' skips the dialog and opens the first board found.
    ''' </summary>
    Private Sub Connect_local(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem28.Click
        connect = New Connexion
        connect.local_cnx = True
        Dim flag As Boolean = False

        If e.Text = "Local" Then
            connect.go_cnx = True
            flag = True
        Else
            ' Charge le menu
            connect.ShowDialog()
        End If

        ' Si on lance la connexion
        If connect.go_cnx = True Then

            ' Val returns 0 for an empty or non-numeric field, so e.g. an empty field or "abc"
            ' opens any board, while "12345" opens board 12345. Or evaluates both sides, so the
            ' field is read even after the Local shortcut.
            Dim premiere As Boolean = Val(connect.Carte.Text) = 0 Or flag = True
            Dim name_interf As String = affiche_interface(If(premiere, traduc(14), connect.Carte.Text))
            Try
                ' The window stays disabled while it is in use as a local board.
                LesFenetres.Item(name_interf).Enabled = False
                If premiere Then
                    LesFenetres.Item(name_interf).la1018.open()
                Else
                    LesFenetres.Item(name_interf).la1018.open(CInt(connect.Carte.Text))
                End If

            Catch ex As Phidgets.PhidgetException
                Dim message As String
                Dim caption As String = "PhidgetException"
                ' Each code gets its own translated warning. For 8 and 32770, the window's board is
                ' also closed.
                Select Case ex.Code
                    ' Codes 12 and 32769 only warn; the Else branch also shows the sender and the
                    ' exception's type.
                    Case 8
                        message = traduc(15) & vbCrLf & "Close clean current Wizard." & vbCrLf & " Please re-open it"
                        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        LesFenetres.Item(name_interf).la1018.close()
                    Case 12
                        message = traduc(16)
                        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Case 32769
                        message = traduc(17)
                        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Case 32770
                        message = traduc(18)
                        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        LesFenetres.Item(name_interf).la1018.close()
                    Case Else
                        message = "Error attaching:" & vbCrLf & e.ToString & vbCrLf & "Error description:" & ex.Description + vbCrLf + vbCrLf + "Error code " + ex.Code.ToString() + vbCrLf + "Error type: " + ex.Type.ToString() & vbCrLf
                        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select

                ' The window is closed after every PhidgetException, whatever the code. A
                ' general exception leaves it open. It is enabled first: a disabled window
                ' ignores Close.
                LesFenetres.Item(name_interf).Enabled = True
                ' Reached after every PhidgetException code, so a failed local open never leaves a
                ' window behind.
                LesFenetres.Item(name_interf).Close()

            Catch ex As Exception
                ' A general exception leaves the window open and disabled.
                Dim message As String = "Exception:" & ex.Data.ToString & vbCrLf & ex.Message & vbCrLf + vbCrLf + "Error: "
                MessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If
    End Sub

    Private Sub Connect_internet(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem3.Click
        connect = New Connexion
        connect.local_cnx = False
        connect.ShowDialog()
        ' Si on lance la connexion
        If connect.go_cnx = True Then

            ' Example: a try at 10:00:00 sets the time; another at 10:00:20 gives 20 < 25 and is
            ' refused; one at 10:00:30 goes through and resets the time.
            If DateDiff(DateInterval.Second, heure_derniere_connexion, Now) < 25 Then
                MsgBox(traduc(19))
            Else
                ' The time is stored before the address is checked, so an attempt with an empty IP
                ' still starts a new 25-second wait.
                heure_derniere_connexion = Now
                ' A port that is empty, zero or not a number gives Val < 1 and is refused.
                If connect.IP.Text.Length < 1 Or Val(connect.Port.Text) < 1 Then
                    MsgBox(traduc(20))
                Else
                    ' As in Connect_local, a board field of 0 or no number means any board, opened
                    ' with only the address, port and password.
                    Dim name As String = affiche_interface(If(Val(connect.Carte.Text) = 0, traduc(21), connect.Carte.Text))
                    Try
                        ' Unlike the local path, the remote window stays enabled.
                        LesFenetres.Item(name).Enabled = True
                        If Val(connect.Carte.Text) = 0 Then
                            LesFenetres.Item(name).la1018.open(connect.IP.Text, CInt(Val(connect.Port.Text)), connect.mdp.Text)
                        Else
                            LesFenetres.Item(name).la1018.open(Val(connect.Carte.Text), connect.IP.Text, CInt(Val(connect.Port.Text)), connect.mdp.Text)
                        End If
                    Catch ex As Phidgets.PhidgetException
                        ' Comme pour une carte locale : la carte déjà ouverte est signalée et la
                        ' fenêtre se ferme.
                        MessageBox.Show(traduc(16), "PhidgetException", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Unlike Connect_local, every error code gets the same message and no
                        ' general exception is caught here.
                        LesFenetres.Item(name).Close()
                    End Try
                End If
            End If
        End If
    End Sub
#End Region

    Private Sub Ouvrir_simulation(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItemNouveau.Click
        ' Static keeps the count across clicks, so windows get suffixes 1, 2, 3 and so on; the
        ' same text names the window and starts the simulation.
        Static numero_simulation As Integer = 0
        numero_simulation = numero_simulation + 1
        Dim name As String = affiche_interface(traduc(22) & numero_simulation.ToString)
        LesFenetres.Item(name).Demarrer_simulation(traduc(22) & numero_simulation.ToString)
    End Sub

    ''' <summary>
    ''' Has no Handles clause; e's ToString must give a board serial that is both the table key and
    ''' an integer for CInt. The checks run in order (row exists, row reachable, not already open,
    ''' remote throttle) and each failure returns before any window is made.
    ''' </summary>
    Friend Sub Connecter_carte(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        ' Returns Nothing when no saved board has this serial, handled just below.
        Dim fond_row As Dataset1.CarteRow = DS_F1.Carte.FindByNum_serie(e.ToString)


        If fond_row Is Nothing Then
            ' Si row n'existe pas
            MessageBox.Show(traduc(23), traduc(24))
            Return

        Else
            ' A row is usable only if Locale is set or it has a positive port. Otherwise there is
            ' no way to reach the board.
            If (fond_row("Locale") = False) And (Val(fond_row.Port) <= 0) Then
                ' Si ce qu'il y a dans la DB est faux
                MessageBox.Show(traduc(25), traduc(24))
                Return
            End If
        End If

        'test si déjà connecter:
        For Each w As Interface1 In LesFenetres.Values
            ' A board counts as already open only when a window title equals traduc(13) followed
            ' by the serial.
            If traduc(13) & e.ToString = w.Text Then
                'Si on est dans l'inteface qu'on tente de se reconnecté:
                MessageBox.Show(traduc(26), traduc(27))
                Return
            End If
        Next

        ' Unlike Connect_internet, every check failure here returns, and the time is stored only
        ' once the throttle passes.
        If fond_row("Locale") = False Then
            ' This throttle applies only to remote rows. Rows with Locale set open locally and
            ' skip it.
            If DateDiff(DateInterval.Second, heure_derniere_connexion, Now) < 25 Then
                MsgBox(traduc(28))
                Return
            Else
                heure_derniere_connexion = Now
                If fond_row.Adresse.Length < 1 Or Val(fond_row.Port) < 1 Then
                    MsgBox(traduc(29))
                    Return
                End If
            End If
        End If


        Dim name_interf As String = affiche_interface(e.ToString)
        Try
            ' Locale set means the board is opened locally by serial. When it is clear, the board
            ' is opened remotely with the row's address, port and password.
            If fond_row("Locale") = False Then
                LesFenetres.Item(name_interf).Enabled = True
                ' Port and password come straight from the saved row.
                LesFenetres.Item(name_interf).la1018.open(CInt(e.ToString), fond_row.Adresse, fond_row.Port, fond_row.MdP)
            Else
                LesFenetres.Item(name_interf).Enabled = False
                ' A serial that is not an integer makes CInt throw; that is caught by the general
                ' handler below.
                LesFenetres.Item(name_interf).la1018.open(CInt(e.ToString))

            End If

        Catch ex As Phidgets.PhidgetException
            ' Only code 12 closes the window; other codes leave it open for another try.
            If ex.Code = 12 Then
                MessageBox.Show("This device is already open.", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                MessageBox.Show(traduc(26), traduc(27), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                LesFenetres.Item(name_interf).Enabled = True
                LesFenetres.Item(name_interf).close()
            Else
                Dim message As String = "Error attaching:" & vbCrLf & ex.Message & vbCrLf + vbCrLf + "Error code " + ex.Code.ToString() + vbCrLf + "Error description:" + ex.Description.ToString + vbCrLf + "Error type: " + ex.Type.ToString()
                MessageBox.Show(message, "Attach error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            Dim message As String = "Error attaching:" & vbCrLf & ex.Message
            MessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


#Region "Menu Tool / Options"
    ''' <summary>
    ''' Rebuilt each time the menu opens, so boards added to the table appear without a restart.
    ''' Clear drops old board items first to avoid duplicates.
    ''' </summary>
    Private Sub Menu_option(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem4.DropDownOpening

        ToolStripMenuItem4.DropDownItems.Clear()
        ToolStripMenuItem4.DropDownItems.Add(traduc(32), Nothing, AddressOf Tool_Option_fichiers)
        ToolStripMenuItem4.DropDownItems.Add(traduc(38), Nothing, AddressOf Tool_Option_DB)
        ToolStripMenuItem4.DropDownItems.Add(ToolStripSeparator12)

        ' faire la liste des device dans menu
        Dim table As New DataView
        ' A DataView is used so the items come out sorted by Num_serie without reordering the
        ' table.
        table.Table = DS_F1.Carte
        table.Sort = "Num_serie"

        Dim row As DataRowView
        For Each row In table

            ' Board items run the same file viewer as the first fixed item.
            Dim item As ToolStripItem = ToolStripMenuItem4.DropDownItems.Add(row("Num_serie").ToString(), Nothing, AddressOf Tool_Option_fichiers)
            item.Name = row("Num_serie").ToString()
            item.Text = row("Num_serie").ToString()

        Next
    End Sub

    Private Sub Menu_Option_traduc(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem36.Click
        Charge_traduc()
    End Sub

    Private Sub Tool_Option_DB(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        ' Each read of table_carte builds a new window, so edits go straight into DS_F1.Carte
        ' through the binding.
        table_carte.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' La table des cartes enregistrées, modifiable; elle est enregistrée dans le fichier de
    ''' configuration quand la fenêtre se ferme.
    ''' </summary>
    Private ReadOnly Property table_carte() As Form3
        Get
            Dim fenetre As New Form3
            fenetre.Text = traduc(38)
            fenetre.DataGridView2.Columns.Clear()
            fenetre.DataGridView2.AutoGenerateColumns = True
            fenetre.DataGridView2.DataMember = String.Empty
            fenetre.DataGridView2.DataSource = DS_F1.Carte
            ' The handler runs on every close, so the table is written however the window is
            ' closed.
            AddHandler fenetre.FormClosed, AddressOf Enregistrer_configuration
            Return fenetre
        End Get
    End Property

    Private Sub Enregistrer_configuration(ByVal sender As Object, ByVal e As EventArgs)
        ' Marks all rows unchanged before writing, so the file and the in-memory set agree after
        ' the save.
        DS_F1.AcceptChanges()
        DS_F1.WriteXml(XML_file_path_Loc)
    End Sub

    ''' <summary>
    ''' Le journal de l'application, que remplit ecrire_fichier.
    ''' </summary>
    Private ReadOnly Property journal() As Form3
        Get
            Dim fenetre As New Form3
            ' DataMember names the table inside DS_F1_Capteur that the grid shows.
            fenetre.DataGridView2.DataMember = "Log"
            fenetre.DataGridView2.DataSource = DS_F1_Capteur
            Return fenetre
        End Get
    End Property

    Private Sub Tool_Option_fichiers(ByVal e As System.Object, ByVal [as] As System.EventArgs)
        Dim com As New Form3
        Dim adresse_com As String = String.Empty

        ' Get file to open with a dialog box
        OpenFileDialog1.Filter = traduc(12)
        OpenFileDialog1.FilterIndex = 1 ' Initial file filter.
        OpenFileDialog1.RestoreDirectory = True
        ' Cleared before the dialog so a cancel leaves it empty and the method exits below.
        OpenFileDialog1.FileName = String.Empty
        OpenFileDialog1.Multiselect = True


        OpenFileDialog1.ShowDialog()
        adresse_com = OpenFileDialog1.FileName

        If adresse_com = String.Empty Then
            Exit Sub
        End If

        ' recup carte from data

        com.Data_set.ReadXmlSchema(OpenFileDialog1.FileNames(0))
        ' The schema comes from the first file only; all chosen files must fit it.
        table = com.Data_set.Tables(0)

        If e.Name.ToString = "Ouvrir" = False Then
        End If


        ' Each selected file is read into the same table, so rows from several files show in one
        ' grid, titled with the first file's name.
        Dim count As Int16 = OpenFileDialog1.FileNames.GetLength(0)
        com.Text = OpenFileDialog1.SafeFileNames(0)
        Dim i As Int16
        For i = 0 To count - 1
            table.ReadXml(OpenFileDialog1.FileNames(i))
        Next

        com.DataGridView2.Columns.Clear()
        com.DataGridView2.AutoGenerateColumns = True
        com.DataGridView2.DataMember = String.Empty
        com.DataGridView2.DataSource = com.Data_set.Tables(0)
        ' The viewer opens offset from the main window: 23 pixels lower and 450 to the right.
        com.Top = Me.Top + 23
        com.Left = Me.Left + 450
        com.WindowState = FormWindowState.Normal
        com.Show()

        com.Focus()
    End Sub
#End Region
#Region "Menu Tool"

    Private Sub Menu_A_propos(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' Throws if date_appli cannot be read as a date.
        Dim Pres = CDate(date_appli)
        Dim Phidget_ProgramInfo As String

        ' The version has four parts, Major.Minor.Build.Revision, taken from the assembly info.
        Phidget_ProgramInfo = "Acquisition" & vbCrLf & String.Format("Version {0}.{1}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision) & vbCrLf & "Date : " & CStr(Pres) & vbCrLf

        MsgBox(Phidget_ProgramInfo, MsgBoxStyle.OkOnly, traduc(30))

    End Sub

    Private Sub Display_Module(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem33.Click
        Form4.Show()
    End Sub

    Private Sub Menu_log(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem18.Click
        journal.ShowDialog(Me)
    End Sub

    Private Sub Version_Phidget(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem12.Click
        MsgBox(Phidget.LibraryVersion.ToString)
    End Sub

    Private Sub Pin_window(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem30.Click
        ' Toggles pinning; the item's color shows the state, GreenYellow pinned and Silver not.
        If Me.TopMost = False Then
            Me.TopMost = True
            ToolStripMenuItem30.BackColor = Color.GreenYellow
        Else
            Me.TopMost = False
            ToolStripMenuItem30.BackColor = Color.Silver
        End If


    End Sub
#End Region

    Private Sub Menu_help(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' The topic appli.htm is opened inside the help file of the current language.
        Help.ShowHelp(Nothing, Fichier_aide, HelpNavigator.Topic, "appli.htm")
    End Sub

#Region "Menu lang"
    Private Sub set_lang_fr(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles Francais_ToolStripMenuItem.Click

        PictureBox4.Image = My.Resources.fr_drap

        ' Must come before Menu_trad_0, which reads the culture from this thread.
        Thread.CurrentThread.CurrentUICulture = Français

        langue_actuelle = "Français"


        Menu_trad_0()

        ' CreateSubKey opens the key if it exists and creates it if not, so the first language
        ' change also works.
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(id_appli)
        ' The stored value is the language name that Form1_Load reads, not a culture code.
        key.SetValue("LANGUE", langue_actuelle)
        LangueInterface = langue_actuelle
        key.Close()

    End Sub

    ''' <summary>
    ''' Same steps as set_lang_fr with the English flag, culture and name.
    ''' </summary>
    Private Sub set_lang_uk(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles Anglais_ToolStripMenuItem.Click

        PictureBox4.Image = My.Resources.Gb_drap

        Thread.CurrentThread.CurrentUICulture = Anglais

        langue_actuelle = "English"


        Menu_trad_0()

        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(id_appli)
        key.SetValue("LANGUE", langue_actuelle)
        LangueInterface = langue_actuelle
        key.Close()
    End Sub

    ''' <summary>
    ''' Same steps as set_lang_fr with the Spanish flag, culture and name.
    ''' </summary>
    Private Sub set_lang_es(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles Espagnol_ToolStripMenuItem.Click

        PictureBox4.Image = My.Resources.Es_drap

        Thread.CurrentThread.CurrentUICulture = Espagnol
        langue_actuelle = "Español"

        Menu_trad_0()

        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(id_appli)
        key.SetValue("LANGUE", langue_actuelle)
        LangueInterface = langue_actuelle
        key.Close()
    End Sub


    ''' <summary>
    ''' Remet les textes de la fenêtre principale et de ses menus dans la langue courante, puis
    ''' recharge les tables de textes.
    ''' </summary>
    Private Sub Menu_trad_0()
        ' Les textes du programme suivent la langue choisie, quelle que soit la culture qu'une
        ' autre fenêtre donne ensuite au fil.
        My.Resources.Culture = Thread.CurrentThread.CurrentUICulture
        ' Reads Form1's own localized resources, which hold the control and menu texts.
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        ' "$this" is the resource key for the form itself, such as its title.
        resources.ApplyResources(Me, "$this")
        ' Only the form's direct child controls are visited; nested ones keep their text.
        For Each c As Control In Controls
            resources.ApplyResources(c, c.Name)
        Next
        Dim elements As New List(Of ToolStripItem)
        For Each element As ToolStripItem In MenuStrip1.Items
            elements.Add(element)
        Next
        Dim i As Integer = 0
        ' The list grows while it is walked, so every drop-down level is reached breadth-first. An
        ' index loop is used because For Each fails once its list changes.
        While i < elements.Count
            resources.ApplyResources(elements(i), elements(i).Name)
            If TypeOf elements(i) Is ToolStripMenuItem Then
                For Each element As ToolStripItem In CType(elements(i), ToolStripMenuItem).DropDownItems
                    elements.Add(element)
                Next
            End If
            i += 1
        End While
        Charge_traduc()
    End Sub

    ''' <summary>
    ''' Remplit les tables de textes de la fenêtre principale depuis les ressources du programme.
    ''' </summary>
    Private Sub Charge_traduc()
        ' Each last index gives an array one longer; traduc gets 39 entries, 0 to 38.
        traduc = Textes_ressources("traduc", 38)
        Textes = Textes_ressources("textes", 12)
        tableau_texte = Textes_ressources("tableau_texte", 58)
        Messages_langue = Textes_ressources("Messages_langue", 3)
    End Sub

    ''' <summary>
    ''' Lit dans les ressources, pour la langue courante, les textes nommés préfixe suivi de
    ''' l'index, de 0 au dernier index; un index sans texte reste vide.
    ''' </summary>
    Friend Shared Function Textes_ressources(ByVal prefixe As String, ByVal dernier As Integer) As String()
        ' An upper bound of dernier gives dernier + 1 entries.
        Dim table(dernier) As String
        For i As Integer = 0 To dernier
            ' GetString returns Nothing for a missing name, and My.Resources.Culture picks the
            ' language set by Menu_trad_0.
            table(i) = My.Resources.ResourceManager.GetString(prefixe & i.ToString, My.Resources.Culture)
        Next
        Return table
    End Function

#End Region

End Class
