' Starts up the main acquisition window. It sets paths and shared settings, reads the registry
' entries, picks the interface culture and help file, and compares the stored registration key
' with one computed from the installation code and the user name. It then loads or rebuilds the
' XML configuration and the journal. Load must call Fixer_variables_form before opening the
' registry, because key_reg_path and the file paths are set there, and must call
' Init_Configuration before Creer_table_config, which reads the tables it fills.
' Envoi_Donnees_Serveur posts a status line at each licensing outcome and at shutdown, and closing
' runs in two passes driven by a timer.
Imports System.Globalization
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declaration des variables"

    ''' <summary>
    ''' Read from the registry value Nom_Codeur (empty string when absent); its hash feeds the key
    ''' comparison in Form1_Load, and it is padded into the STRID field sent to the server.
    ''' </summary>
    Private Nom_Codeur As String
    Friend type_installation As String
    Friend key_reg_path As String
    Friend Nom_inst As String
    Friend Nom_Labo As String
    Private Id_init As String
    ''' <summary>
    ''' Set to True only when the stored key passes the second check in Form1_Load; otherwise it
    ''' keeps its default False.
    ''' </summary>
    Private clesoftware As Boolean
    ''' <summary>
    ''' Holds _DeviceSn as read by Fixer_variables_form, and is the base of both the key comparison
    ''' and the NumcodeSTR field.
    ''' </summary>
    Friend Code_Installation As String
    Friend MAJ_Date As String
    ''' <summary>
    ''' The registration key exactly as stored under CodeInstallation, or an empty string when that
    ''' value is missing.
    ''' </summary>
    Private Cle_Registre As String
    Private Carte_Table As DataTable
    Private WithEvents la1018 As Phidgets.InterfaceKit
    Friend Path_aide As String
    Friend XML_file_path_Loc As String
    ''' <summary>
    ''' These six settings are kept as the raw strings of the Appli_Config rows; Creer_table_config
    ''' converts Maj_bd_Pas to a number only when it builds the timer interval.
    ''' </summary>
    Friend Delai_Arret_Urgence As String
    Friend Dep_Arret_urgence As String
    Friend Arret_Urgence As String
    Friend Temperp1 As String
    Friend Temperp2 As String
    Friend Maj_bd As String
    Friend Maj_bd_Pas As String
    Private Français As CultureInfo
    Private Anglais As CultureInfo
    Private Espagnol As CultureInfo
    Private ToolTip1 As ToolTip
    Private Messages_langue() As String
    Private Path_BD_loc As String
    Friend Fichier_aide As String
    Friend Site_web As String
    Friend LangueInterface As String
    Private Splash As SplashScreen1
    ''' <summary>
    ''' Filled by Form1_Shown from the form's AutoScaleDimensions width, together with IncBaseFont
    ''' and decallage below.
    ''' </summary>
    Friend Aligner_Writeindow As Single
    Friend IncBaseFont As Single
    Friend decallage As Boolean
    Friend Heure_Connexion As Date
    Friend DT_Ouverture As Date

#End Region

#Region "Programme principal"


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The startup screen is shown and painted at once, so that it is visible during the
        ' registry, license and file work below; Form1_Shown hides it again.
        Ecran_Demarrage.Show() : Ecran_Demarrage.Refresh()


        ' With this set, any access to a control from a thread other than the one that created it
        ' raises an exception instead of running silently.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = True


        'dimentsion de la fenetre---------------------
        Dim Dimension_fenetre As Drawing.Size
        Dimension_fenetre.Height = 1 : Dimension_fenetre.Width = 1
        Dimension_fenetre.Height = 96 : Dimension_fenetre.Width = 96

        Me.Name = "Acquisition Automatique"

        ' Must run first, because it sets key_reg_path, the cultures and the installation code
        ' that the following steps read.
        Fixer_variables_form()


        'Config initiale de la tool tip
        Info_Bulle.AutoPopDelay = 28000
        ' The delays are in milliseconds: the tip appears after half a second, moves between
        ' controls after 200 ms, and stays up for 28 seconds.
        Info_Bulle.InitialDelay = 500
        Info_Bulle.ReshowDelay = 200
        Info_Bulle.ShowAlways = True
        Info_Bulle.IsBalloon = True


        ' Lire les informations de la clé de registe
        Dim key = Registry.CurrentUser.CreateSubKey(key_reg_path)
        ' CreateSubKey opens the key, or creates it when it is missing, so key is usable here even
        ' on a first run; values that are absent come back as empty strings.
        LangueInterface = CStr(key.GetValue("LANGUE", String.Empty))
        Cle_Registre = CStr(key.GetValue("CodeInstallation", String.Empty))
        Nom_Codeur = CStr(key.GetValue("Nom_Codeur", String.Empty))


        ' initialierser la fenetre d'aide -------------------------
        Init_aide()


        ' The culture must be set before Menu_trad_0 runs, so that the texts are loaded in the
        ' chosen language; an empty or unknown LANGUE value falls through to French.
        Select Case LangueInterface
            Case "English"
                System.Threading.Thread.CurrentThread.CurrentUICulture = Anglais
                PictureBox4.Image = My.Resources.Gb_drap
                Fichier_aide = Path_aide & "\English.chm"

            Case "Français"
                System.Threading.Thread.CurrentThread.CurrentUICulture = Français
                PictureBox4.Image = My.Resources.fr_drap
                Fichier_aide = Path_aide & "\Francais.chm"

            Case "Español"
                System.Threading.Thread.CurrentThread.CurrentUICulture = Espagnol
                PictureBox4.Image = My.Resources.Es_drap
                Fichier_aide = Path_aide & "\Espanol.chm"
            Case Else
                System.Threading.Thread.CurrentThread.CurrentUICulture = Français
                PictureBox4.Image = My.Resources.fr_drap
                Fichier_aide = Path_aide & "\Francais.chm"
        End Select

        ' The help provider is pointed at the .chm file that matches the language, so F1 opens
        ' help in the same language as the interface.
        HelpProvider1.HelpNamespace = Fichier_aide

        ' Les textes de la fenêtre et les tables de textes suivent la langue choisie.
        Menu_trad_0()


        'Comparer la clé enregistrée avec le code d'installation chiffré avec 7 passes
        If codage(melange(Code_Installation, lettres(UCase(Crypter_nom(Nom_Codeur)), 10)), 7) = Cle_Registre Then
            'si c'est bon on prepare le logiciel pout une execution complete

            '<<<<<Tp_reseau >>>>
            'Effacer les données de binding de lalist box
            Tp_reseau.DataBindings.Clear()
            Tp_reseau.Visible = False


            '<<<<< Maintenance >>>>>
            Maintenance.Visible = False

            ' This branch is reached when the key computed from the installation code and the
            ' hashed, upper-cased name, encoded with 7 passes, equals the stored key exactly; the
            ' network tab and the Maintenance tab are both hidden.
            Envoi_Donnees_Serveur("Cette version est sans limite", "Installation")


            'indiquer que le logiciel est en mode complet
            Try
                ' A failure to write the registry is swallowed, so the form still loads.
                key.SetValue("CodeSerial", "008065")
                key.Flush()
            Catch ex As Exception
            End Try

            ' The registry key is closed only in this branch; in the other branches the handle
            ' stays open.
            key.Close()

        Else

            'on verifie si la cle est déjà enregistrée

            If lettres(UCase(Crypter_nom(Nom_Codeur)), 10) = Tri_Iduser(decodage(Cle_Registre, 7)) Then
                'Generer l'interface en mode complet
                Envoi_Donnees_Serveur("Cette copie du logiciel est enregistrée", "Installation")


                '<<<<<Tp_reseau >>>>
                Tp_reseau.Visible = False

                '<<<<< Maintenance >>>>>
                Maintenance.Visible = True

                ' In the second check, the stored key is decoded with 7 passes and its user part
                ' is compared with the same 10-letter form of the hashed name; a match shows
                ' Maintenance and sets clesoftware.
                clesoftware = True

                'indiquer que le logiciel est en mode complet
                Try
                    key.SetValue("CodeSerial", "008046")
                    key.Flush()
                Catch ex As Exception
                End Try


                ' generer l'interface avec demande de la clé
            Else

                ' Neither check matched, so the tab that asks for a key is shown.
                Tp_reseau.Visible = True

                ' The message sent to the server tells the case of a missing key apart from the
                ' case of a key that does not match.
                If String.IsNullOrEmpty(Cle_Registre) Then
                    Envoi_Donnees_Serveur("Cette copie du logiciel n'est pas enregistrée", "Installation")
                Else
                    Envoi_Donnees_Serveur("La clé d'enregistrement du logiciel ne correspond pas à votre numéro d'installation", "Installation")
                End If
            End If

        End If


        ' Loads or creates the configuration and journal files; Creer_table_config right after
        ' depends on the Appli_Config rows that this step fills.
        Init_Configuration()

        ' Lire les données de la config
        Creer_table_config()

        Init_aide()

        'Activer le watch dog-------------------------------------------------
        Timer_Maj_traitement.Interval = 600000
        ' The interval is in milliseconds: 600000 ms gives one tick every ten minutes.
        Timer_Maj_traitement.Start()
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = True

    End Sub

    ''' <summary>
    ''' Runs once the form is first displayed, after Load has finished.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        ' If the registry entries fail the check, this call ends the process before the startup
        ' screen is hidden.
        Check_Arret_Urgence()

        Ecran_Demarrage.Hide()
        Me.Focus()

        ' Une fois l'installation vérifiée, la vérification de sécurité part de sa minuterie.
        timer_securite_off.Start()

        ' Verifier le font scale du writeindow
        Dim mod_window As System.Drawing.SizeF = Me.AutoScaleDimensions

        ' The AutoScaleDimensions width selects a band. For example, a width of 120 falls in
        ' 109–132, which gives Aligner_Writeindow = -1.5, decallage = True and IncBaseFont = 1.1.
        ' A fractional width in a gap, such as 108.5, matches no branch and leaves the three
        ' fields unchanged.
        If mod_window.Width >= 84 AndAlso mod_window.Width <= 108 Then
            Aligner_Writeindow = 0 : decallage = False : IncBaseFont = 1
        ElseIf mod_window.Width >= 109 AndAlso mod_window.Width <= 132 Then
            Aligner_Writeindow = -1.5 : decallage = True : IncBaseFont = 1.1
        ElseIf mod_window.Width >= 133 AndAlso mod_window.Width <= 156 Then
            Aligner_Writeindow = -3.0 : decallage = True : IncBaseFont = 1.2
        ElseIf mod_window.Width < 84 Then
            Aligner_Writeindow = +1.5 : IncBaseFont = 0.9 : decallage = True
        ElseIf mod_window.Width > 156 Then
            Aligner_Writeindow = -4.5 : IncBaseFont = 1.3 : decallage = True
        End If

    End Sub


#Region "Code qui lis le fichaier de configa"

    ''' <summary>
    ''' Only the bytes at even indexes are read, each written as a decimal number followed by a
    ''' space. For example, {65, 0, 66, 0} gives "65 66 ", and an empty array gives "". ToLower has
    ''' no effect on digits.
    ''' </summary>
    Public Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim i As Int32
        Dim sOutput As String = String.Empty
        For i = 0 To arrInput.Length - 1 Step 2
            sOutput = sOutput & arrInput(i).ToString & " "
        Next
        Return sOutput.ToString.ToLower
    End Function

#End Region

#Region "Précisement Debut"
    ''' <summary>
    ''' Each setting is found by key in Appli_Config, which needs a primary key on its first column,
    ''' and column 1 holds the value.
    ''' </summary>
    Private Sub Creer_table_config()
        Dim rowO = DS_F1.Tables("Appli_Config")

        Try
            With rowO
                ' If a key is missing, Find returns Nothing and indexing it throws, which sends
                ' control to the rebuild below.
                Delai_Arret_Urgence = .Rows.Find("Arret_Urg")(1)
                Dep_Arret_urgence = .Rows.Find("Dep_Arret_Urg")(1)
                Arret_Urgence = .Rows.Find("Activ_Arret_Urg")(1)

                Temperp1 = .Rows.Find("Temp1")(1)
                Temperp2 = .Rows.Find("Temp2")(1)

                Maj_bd = .Rows.Find("Maj_BD")(1)
                Maj_bd_Pas = .Rows.Find("Maj_BD_Pas")(1)

            End With


        Catch ex As Exception
            MsgBox("Il y a eu un problemes , le fichier de paramétrage va être recréer")
            ' The configuration file is deleted and rebuilt from the defaults, and the routine
            ' then calls itself again. If the defaults still fail to read, this repeats.
            IO.File.Delete(XML_file_path_Loc)
            Init_par_defaut()
            ' The fields are read again from the rebuilt defaults, which the rest of this
            ' routine then uses.
            Creer_table_config()
            Exit Sub

        End Try

        ' Lire la période de maj des données

        If Maj_bd = "Horaire" Then
            ' Maj_bd_Pas is a count of minutes. With the default "10", the interval is 10 × 1000 ×
            ' 60 = 600000 ms. The default Maj_BD value is not "Horaire", so on a fresh file this
            ' timer is not started.
            Timer_maj_bd.Interval = Maj_bd_Pas * 1000 * 60
            Timer_maj_bd.Start()

        End If



        Dim itm As ToolStripItem
        Try
            For Each row As DataRow In DS_F1.Carte
                ' Each Carte row becomes a menu item routed to Connecter_carte, with
                ' Name and Text both set to the card value. If a row fails, the items already
                ' added stay in the menu.
                itm = ToolStripMenuItem31.DropDownItems.Add(row.Item("Num_serie").ToString, Nothing, AddressOf Connecter_carte)
                itm.Name = row.Item("Num_serie").ToString
                itm.Text = row.Item("Num_serie").ToString
            Next
        Catch ex As Exception
            ' A failure while building the card menu only shows message 2; the configuration
            ' fields read above are kept.
            MsgBox(Messages_langue(2))
        End Try
    End Sub

    Private Sub Check_Arret_Urgence()

        ' Opened for writing; OpenSubKey returns Nothing when the key does not exist, and that
        ' case is tested first.
        Dim key = Registry.CurrentUser.OpenSubKey(key_reg_path, True)

        ' Si la clé est absente ou incomplète, l'application est arrêtée
        If key Is Nothing OrElse (key.GetValue("CodeEditeur") Is Nothing Or
            key.GetValue("CodeInstallation") Is Nothing Or
            key.GetValue("NbrLancement") Is Nothing Or
            key.GetValue("CodeActivation", String.Empty) <> String.Empty Or
            key.GetValue("Nom_Codeur") Is Nothing Or
            key.GetValue("ModeLicence", String.Empty) <> "Standard" Or
            key.GetValue("DateInstallation") Is Nothing Or
            key.GetValue("Version") Is Nothing Or
            key.GetValue("Repertoire") Is Nothing Or
            key.GetValue("CodeDecompte", String.Empty) <> Nom_inst) Then

            ' The test stops the program when any required value is absent, when CodeActivation is
            ' not empty, when ModeLicence is not "Standard", or when CodeDecompte differs from the
            ' computer name held in Nom_inst. Because of Or, every value is read even after one
            ' test has failed.
            MsgBox(Messages_langue(3))

            ' End stops the process at once after Close, so nothing else in startup runs.
            Close()
            End
        End If

    End Sub

#End Region

#Region "Implementattion de la gestion des actions poitées par le richTextBox"

    Friend Sub Envoi_Donnees_Serveur(ByVal contenu As String, ByVal etat As String)


        Dim isFine As Boolean
        Dim Adress As String
        Dim affichageIndex As String
        Dim nom_veb As String
        Dim Chaine As String
        ' contenu est une chaine d alarme normalement
        Try

            ' contenu is padded and cut to exactly 15 characters, and etat to 9. For example,
            ' "Installation" (12 characters) becomes "Installation" followed by 3 spaces as
            ' contenu, and "Installat" as etat.
            contenu &= Space(16)
            contenu = contenu.Substring(0, 15)
            etat &= Space(10)
            etat = etat.Substring(0, 9)
            ' The user name is padded to at least 20 characters and is never cut: "Dupont" becomes
            ' 20 characters, while a 25-character name is kept whole.
            affichageIndex = (Nom_Codeur & Space(20)).Substring(0, Math.Max(20, Nom_Codeur.Length))
            isFine = False

            nom_veb = "\\0C8067glb7634GlobMot\\"
            Adress = nom_veb
            Chaine = ""

            ' The 24 entries alternate between a field label and its value, and concatenating them
            ' gives a query string such as "?EtatSTR=…&AlarmeSTR=…" ending with STRID.
            Dim Dataserv(23) As String
            Dataserv(0) = "?EtatSTR="
            Dataserv(1) = etat
            Dataserv(2) = "&AlarmeSTR="
            Dataserv(3) = contenu
            Dataserv(4) = "&NumcodeSTR="
            Dataserv(5) = codage(Code_Installation, 7)
            Dataserv(6) = "&ModeSTR="
            Dataserv(7) = type_installation
            Dataserv(8) = "&InstallationSTR="
            Dataserv(9) = Nom_inst
            Dataserv(10) = "&LaboSTR="
            Dataserv(11) = Nom_Labo
            Dataserv(12) = "&TypeSTR="
            Dataserv(13) = LangueInterface
            Dataserv(14) = "&Ident_UserSTR="
            Dataserv(15) = Cle_Registre
            Dataserv(16) = "&DateSTR="
            Dataserv(17) = MAJ_Date
            Dataserv(18) = "&Heure_DebutSTR="
            Dataserv(19) = CStr(Now)
            Dataserv(20) = "&ProcessusSTR="
            Dataserv(21) = Id_init
            Dataserv(22) = "&STRID="
            Dataserv(23) = affichageIndex
            Chaine = String.Concat(Dataserv)

            ' The string is turned into bytes with the system default code page and sent as
            ' form-encoded POST data; any exception, including one from Navigate, is ignored.
            Dim bytes As Byte() = System.Text.Encoding.Default.GetBytes(Chaine)
            Navigateur.Navigate(Adress, String.Empty, bytes, "Content-Type: application/x-www-form-urlencoded")


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles the page returned by the post: when the page has no element with id "ERROR", nothing
    ''' changes.
    ''' </summary>
    Private Sub Page_Web_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Navigateur.DocumentCompleted

        If sender.Document.GetElementById("ERROR") Is Nothing Then
            Exit Sub

        Else

            ' Dimentionner la fentre
            Width = 500
            ' For an error page, the form grows to 500 × 400 and becomes resizable, and the
            ' browser and its close button are brought to the front.
            Height = 400
            Navigateur.BringToFront()
            Navigateur.Visible = True
            Button1.BringToFront()
            Button1.Visible = True
            PictureBox2.BringToFront()
            FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable


        End If

    End Sub


    ''' <summary>
    ''' Hides the browser and the close button again.
    ''' </summary>
    Private Sub Close_web(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Navigateur.Visible = False
        Button1.Visible = False
        ' This restores the 526 x 158 fixed layout that Page_Web_DocumentCompleted replaced.
        Width = 526
        Height = 158
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

    End Sub

#End Region

#Region "Implementation de la gestion dans le formIndex"
    ''' <summary>
    ''' Fills DS_F1 either from the existing XML file or from the defaults, then binds the data
    ''' views and loads the journal.
    ''' </summary>
    Private Sub Init_Configuration()


        'Variable de gestion des erreurs
        Dim erreur As Int16 = 0
        Dim erreur2 As Int16 = 0

        'Ecrire les données par defaut si il n'existe pas de fichier xml


        Carte_Table = DS_F1.Config

        ' On a first run there is no file, so Init_par_defaut builds and saves the defaults
        ' instead of reading them.
        If IO.File.Exists(XML_file_path_Loc) = False Then

            Init_par_defaut()

        Else

            DS_F1.ReadXml(XML_file_path_Loc)
        End If

        'Charger le dataView_config pour le dataset importé ou généré
        DV_Config_Titre.Table = DS_F1.Config
        ' RowFilter keeps only the header row of each configuration (its Numero is empty), and the
        ' sort orders them by Id_Config.
        DV_Config_Titre.RowFilter = "Numero=''"
        ' The rows that remain, one per source, sort as text; for example, ARR, INI, MAN and VER
        ' come out in that order.
        DV_Config_Titre.Sort = "Id_Config ASC"


        ' Charger le dataView_carte_liste pour le dataset importé ou généré
        DV_Carte_Liste.Table = DS_F1.Carte

        ' Charger le dataView_capteur pour le dataset importé ou généré
        DV_Capteur.Table = DS_F1.Capteur
        ' Only sensors whose Systeme column is True are shown, sorted by Id_Capteur.
        DV_Capteur.RowFilter = "Systeme='True'"
        ' The axt column is added to the Capteur table each time this routine runs;
        ' DataColumnCollection.Add throws when a column with that name already exists.
        DV_Capteur.Sort = "Id_Capteur ASC"

        ' rajouter un filtre pour archivage
        DV_Capteur.Table.Columns.Add("axt", GetType(String))

        'Charger la base de donnée locale
        If IO.File.Exists(Path_BD_loc & "") = False Then

            ' With no journal file, the in-memory journal is emptied and written out, which
            ' creates an empty file.
            DS_F1_Capteur.Clear()
            Init_BD_Par_defaut()
            'fichier inexistant , il faut généerer le fichier automatiquement

        Else


            ' ReadXml merges the file into the rows already in the journal dataset.
            DS_F1_Capteur.ReadXml(Path_BD_loc) ' Charger la base de donnée locale

        End If


    End Sub


    Private Sub Fermer_le_logiciel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Close()
    End Sub

    ''' <summary>
    ''' The static counter survives between calls. On the first close request (flag 1), the closing
    ''' is cancelled, the form is hidden, the shutdown message is posted and a 300 ms timer is
    ''' started. When the timer calls Close again, the flag is 2 and the form closes.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing

        Static Init_flag As Integer = 1
        If Init_flag = 1 Then
            'Fermeture de substitution

            Envoi_Donnees_Serveur("Eteindre le système", "")

            ' Hiding the form instead of closing it gives the posted message time to go out before
            ' the window is destroyed.
            Me.Visible = False

            Timer_message_de_fin.Interval = 300
            Timer_message_de_fin.Start()

            Init_flag += 1
            e.Cancel = True


        End If

    End Sub

#End Region


    ''' <summary>
    ''' Après le message de fin, ferme les fenêtres ouvertes puis la fenêtre principale, ce qui
    ''' termine le programme.
    ''' </summary>
    Private Sub Timer_message_de_fin_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_message_de_fin.Tick
        ' The timer is stopped first, so the tick can close the interfaces and the form only once.
        Timer_message_de_fin.Stop()
        fermeture_des_interfaces()
        Close()
    End Sub

    ''' <summary>
    ''' Fixe les clés de registre, les cultures, les chemins des fichiers de données et les
    ''' réglages que lisent les autres fenêtres.
    ''' </summary>
    Private Sub Fixer_variables_form()
        ' The same registry path is copied into id_appli and reg_CLE_CODAGE, so the other windows
        ' read and write under the same key.
        key_reg_path = "Software\Acquisition"
        id_appli = key_reg_path
        reg_CLE_CODAGE = key_reg_path

        Français = New CultureInfo("fr-FR")
        Anglais = New CultureInfo("en-US")
        Espagnol = New CultureInfo("es-ES")

        ' Must run before _DeviceSn is read on the next two lines, which copy it into
        ' Code_Installation and idsoc.
        identification_machine()
        Code_Installation = _DeviceSn
        idsoc = _DeviceSn
        Nom_inst = My.Computer.Name
        Nom_Labo = My.Application.Info.CompanyName
        type_installation = My.Application.Info.ProductName
        ' The build date sent to the server is the last write time of the executable file.
        date_appli = IO.File.GetLastWriteTime(Application.ExecutablePath).ToString
        MAJ_Date = date_appli
        Id_init = My.Application.Info.Version.ToString

        ' The configuration file and the journal both live in Chemin_Config, and
        ' chemin_base_capteur points at the configuration file as well.
        XML_file_path_Loc = IO.Path.Combine(Chemin_Config, "Acquisition_Config.xml")
        Path_BD_loc = IO.Path.Combine(Chemin_Config, "Acquisition_Journal.xml")
        chemin_base_capteur = XML_file_path_Loc

        ' The web site, the SMTP and e-mail options and the log length come from the application
        ' settings.
        Site_web = My.Settings.Site_web
        smtp_server = My.Settings.smtp_serveur
        smtp_mail_from = My.Settings.smtp_expediteur
        smtp_mail_to = My.Settings.smtp_destinataire
        envoi_email = My.Settings.envoi_email
        longueur_log = My.Settings.longueur_log
    End Sub

    Private Sub Init_aide()
        ' Only sets the help folder; Form1_Load calls it before choosing the language, because the
        ' .chm path is built from this folder.
        Path_aide = Chemin_Aide
    End Sub

    Private Function Crypter_nom(ByVal nom As String) As String
        ' The name is passed through sha256 before Form1_Load upper-cases it and passes it to
        ' lettres for the key comparison.
        Return sha256(nom)
    End Function

    Private Sub Init_BD_Par_defaut()
        ' Writes the journal dataset, which is empty at this point, so the journal file exists
        ' from then on.
        DS_F1_Capteur.WriteXml(Path_BD_loc)
    End Sub

    ''' <summary>
    ''' Ajoute un événement au journal de l'application (la base locale) et l'enregistre.
    ''' </summary>
    Friend Sub ecrire_fichier(ByVal texte As String, ByVal type_evenement As String)
        ' Each call adds one row timestamped to the second and rewrites the whole journal file, so
        ' the cost of each call grows with the size of the log.
        DS_F1_Capteur.Log.AddLogRow(Now.ToString("yyyy-MM-dd HH:mm:ss"), type_evenement, texte, String.Empty)
        DS_F1_Capteur.WriteXml(Path_BD_loc)
    End Sub

#Region "Initialisation_souhaitée de la configuration"


    ''' <summary>
    ''' Calling Close here goes through the two-pass shutdown in Form1_FormClosing.
    ''' </summary>
    Private Sub Fermer_application()
        Close()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click, ToolStripMenuItem35.Click

        Try
            ' The site address is opened with the system's default handler; errors such as an
            ' empty or invalid address are ignored.
            Process.Start(Site_web)

        Catch ex As Exception
        End Try

    End Sub


    Private Sub Init_config_from_dataset()


        'On initialise en déccativant les capteurs marqués DEF

        Dim rowO As Dataset1.ConfigRow

        ' Adds the 25 rows of the DEF source; the loop below changes only rows whose Id_Config1 is
        ' DEF and leaves the other sources as they are.
        Creer_config_par_defaut("DEF")


        ' Each DEF row is first deactivated; a row is enabled again only when its Type and Numero
        ' match one of the pairs below.
        For Each rowO In DS_F1.Config


            If rowO.Id_Config1 = "DEF" Then
                rowO.Activee = False

                If rowO.Type = "Log" And rowO.Numero = "MC" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "MC"
                    rowO.Activee = True
                End If

                If rowO.Type = "Sorties" And rowO.Numero = "MC" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "MC"
                    rowO.Activee = True
                End If

                If rowO.Type = "Sorties" And rowO.Numero = "SC" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "SC"
                    rowO.Activee = True
                End If

                If rowO.Type = "Sorties" And rowO.Numero = "ES" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "ES"
                    rowO.Activee = True
                End If

                If rowO.Type = "Sorties" And rowO.Numero = "Ent3" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "C.Vapeur"
                    rowO.Activee = True
                End If

                If rowO.Type = "Sorties" And rowO.Numero = "Verrouillage" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "Verrouillage"
                    rowO.Activee = True
                End If

            End If

        Next
        ' AcceptChanges marks all rows as unchanged before the dataset is saved to the
        ' configuration file.
        DS_F1.AcceptChanges()
        DS_F1.WriteXml(XML_file_path_Loc)

    End Sub


    Private Sub Init_par_defaut()


        ' Initialiser les lignes par defaut
        DS_F1.Clear()
        ' DS_F1.Clear has already emptied every table, so the Appli_Config rows and the sensor
        ' base are added to empty tables.
        Init_Appli_config()
        init_base_capteur()

        ' Each call appends one source's rows and also saves the file, so the file is written
        ' several times before the final save.
        Creer_config_par_defaut("VER")
        Creer_config_par_defaut("INI")
        Creer_config_par_defaut("MAN")
        Creer_config_par_defaut("ARR")

        ' This loop runs over the 100 rows added above: four sources of 25 rows each. Only
        ' rows whose Numero matches exactly get a sensor and label; the others keep the values
        ' from Creer_config_par_defaut.
        For Each rowO As Dataset1.ConfigRow In DS_F1.Config


            ' Initialiser les lignes de la config par defaut
            If rowO.Id_Config1 = "INI" Then
                ' In the INI source, every row is deactivated first and then re-enabled for the
                ' pairs that match below.
                rowO.Activee = False

                If rowO.Type = "Log" And rowO.Numero = "MC" Then
                    rowO.Capteur = "Lec_vide"
                    rowO.Libelle = "Lecture"
                    rowO.Activee = True

                End If

                If rowO.Type = "Entree" And rowO.Numero = "Ent3" Then
                    rowO.Capteur = "Lec_Erreur"
                    rowO.Libelle = "Thermocouples"
                    rowO.Activee = True
                End If

                If rowO.Type = "Entree" And rowO.Numero = "Ent2" Then
                    rowO.Capteur = "Lec_Erreur"
                    rowO.Libelle = "Lecture"
                    rowO.Activee = True

                End If

                If rowO.Type = "Sorties" And rowO.Numero = "Ent3" Then
                    rowO.Capteur = "Lec_Erreur_Expe"
                    rowO.Libelle = "Thermocouples"
                    rowO.Activee = True
                End If

            End If

            If rowO.Id_Config1 = "VER" Then
                rowO.Activee = False ' desactiver le verrouillage par defaut
            End If

            'Initialiser les lignes des menus manuels
            If rowO.Id_Config1 = "MAN" Then
                ' Every MAN row is enabled. Entree rows get Lec_Expe and Sorties rows get
                ' Lec_Erreur_Expe, while Log rows keep their sensor.
                rowO.Activee = True

                Select Case rowO.Type

                    Case "Log"

                    Case "Entree"
                        rowO.Capteur = "Lec_Expe"

                    Case "Sorties"
                        rowO.Capteur = "Lec_Erreur_Expe"

                End Select

            End If

            ' In the ARR source, every row is deactivated; the matching Log, Entree and Sorties
            ' rows are then re-enabled with their own Log flags, and Ent5 also gets a divider of
            ' 5.
            If rowO.Id_Config1 = "ARR" Then
                rowO.Activee = False ' Desactiver tous les capteurs

                If rowO.Type = "Log" Then

                    If rowO.Numero = "MC" Then
                        rowO.Capteur = "Lec_vide"
                        rowO.Libelle = "MC"
                        rowO.Activee = True
                        rowO.Log = True

                    End If

                    If rowO.Numero = "ES" Then
                        rowO.Capteur = "Lec_Erreur_Expe"
                        rowO.Libelle = "ES"
                        rowO.Activee = True
                        rowO.Log = True
                    End If

                End If

                If rowO.Type = "Entree" Then

                    If rowO.Numero = "MC" Then
                        rowO.Capteur = "Lec_Erreur"
                        rowO.Libelle = "MC"
                        rowO.Activee = True
                        rowO.Log = False
                    End If

                    If rowO.Numero = "SC" Then
                        rowO.Capteur = "Lec_Erreur"
                        rowO.Libelle = "SC"
                        rowO.Activee = True
                        rowO.Log = True
                    End If

                    If rowO.Numero = "Ent3" Then
                        rowO.Capteur = "Lec_Expe"
                        rowO.Libelle = "ES"
                        rowO.Activee = True
                        rowO.Log = True
                    End If

                    If rowO.Numero = "Ent5" Then
                        rowO.Capteur = "Lec_Erreur"
                        rowO.Libelle = "DIPT"
                        rowO.Activee = True
                        rowO.Log = True
                        rowO.Diviseur = 5
                    End If


                End If

                If rowO.Type = "Sorties" Then
                    If rowO.Numero = "ES" Then
                        rowO.Capteur = "Lec_Erreur_Expe"
                        rowO.Libelle = "SC"
                        rowO.Activee = True
                        rowO.Log = True
                    End If
                End If

            End If


        Next

        ' A single default Carte row is added; Creer_table_config later turns each Carte row into
        ' a menu item.
        DS_F1.Carte.AddCarteRow("Carte", "INI", True, CStr(False), "Erreur", "DEF Activee='true' AND Log='true'", "ID")
        DS_F1.AcceptChanges()
        DS_F1.WriteXml(XML_file_path_Loc)

    End Sub

    Private Sub Init_Appli_config()

        'enregistrer le dataset par defaut
        DS_F1.Appli_Config.Rows.Add(New Object() {"Arret_Urg", "40"})
        ' These defaults are the values that Creer_table_config reads back by key; after a reset,
        ' Maj_BD is not "Horaire", so the update timer stays stopped.
        DS_F1.Appli_Config.Rows.Add(New Object() {"Dep_Arret_Urg", "Thermocouple_1"})
        DS_F1.Appli_Config.Rows.Add(New Object() {"Activ_Arret_Urg", "True"})

        DS_F1.Appli_Config.Rows.Add(New Object() {"Temp1", "Thermocouple_2"})
        DS_F1.Appli_Config.Rows.Add(New Object() {"Temp2", "Thermocouple_3"})

        'Initialiser le mode de la base de donnee
        DS_F1.Appli_Config.Rows.Add(New Object() {"Maj_BD", "Thermocouple_3"})
        ' Maj_BD_Pas is stored as text and read as a number of minutes.
        DS_F1.Appli_Config.Rows.Add(New Object() {"Maj_BD_Pas", "10"})

        DS_F1.Appli_Config.AcceptChanges()
        DS_F1.WriteXml(XML_file_path_Loc)

    End Sub

    Private Sub Creer_config_par_defaut(ByVal source As String)

        Dim Def_Activ As String
        Dim Contenu As String
        Dim Diviseur As Short
        Dim On_Off As Short
        Dim i As Short
        Dim Voies As Short
        Dim ObjTitre As String
        Dim Numero As String
        Dim Groupe As Short
        Dim Type_action As String = "INIT"

        Numero = String.Empty
        ObjTitre = "DEF - " & source
        Contenu = "000 Valeurs par defaut à la création du fichier"
        On_Off = 0
        Groupe = 2
        Diviseur = 1
        Def_Activ = CStr(True)

        ' The header row has an empty Numero, which is what the "Numero=''" filter of
        ' DV_Config_Titre keeps, so each source appears once in that view.
        DS_F1.Config.AddConfigRow(source, Type_action, Numero, ObjTitre, Contenu, On_Off, False, True, Groupe, "DIO", Diviseur, True)

        i = 0
        Voies = 0

        'Enregistrer les log
        For i = 0 To 7
            ' Str adds a leading space for non-negative numbers, so Numero is " 0" to " 7", and i
            ' = 0 gives the title "Log 1 (DIO 0)".
            Type_action = "Log"
            Numero = Str(i)
            ObjTitre = "Log" & Str(i + 1) & " (DIO" & Str(i) & ")"
            DS_F1.Config.AddConfigRow(source, Type_action, Numero, ObjTitre, Contenu, On_Off, False, CBool(Def_Activ), Groupe, "DIO", Diviseur, True)
        Next

        'Enregistrer les entrées
        For i = 0 To 7
            ' Same 8 channels as the Log rows, with titles from "Entrée 1 (DIO 0)" to "Entrée 8
            ' (DIO 7)".
            Type_action = "Entree"
            Numero = Str(i)
            ObjTitre = "Entrée" & Str(i + 1) & " (DIO" & Str(i) & ")"
            DS_F1.Config.AddConfigRow(source, Type_action, Numero, ObjTitre, Contenu, On_Off, False, CBool(Def_Activ), Groupe, "DIO", Diviseur, True)
        Next

        'Enregistrer les sorties
        For i = 0 To 7
            ' With the 8 Sorties rows, each source has 1 header row and 24 channel rows, 25 rows
            ' in all.
            Type_action = "Sorties"
            Numero = Str(i)
            ObjTitre = "Sortie" & Str(i + 1) & " (DIO" & Str(i) & ")"
            DS_F1.Config.AddConfigRow(source, Type_action, Numero, ObjTitre, Contenu, On_Off, False, CBool(Def_Activ), Groupe, "DIO", Diviseur, True)
        Next


        DS_F1.Config.AcceptChanges()
        DS_F1.WriteXml(XML_file_path_Loc)

    End Sub

#End Region

#End Region

End Class
