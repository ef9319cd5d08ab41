' Gathers the main form's window, identity and text utilities. fermeture_des_interfaces shuts
' child windows down type by type, while affiche_interface opens numbered Interface1 windows and
' links them through menu entries that AfficheForme serves. identification_machine collects
' hardware and system values through WMI and a COM object, hashes them with sha256 and squeezes
' the hash to ten letters with lettres, leaving the result in _DeviceSn. decodage undoes codage
' pass by pass for uppercase text, and Tri_Iduser pulls back the second string that melange
' interleaved. Concatener_XML merges several XML files sharing one schema into a single output
' file.
Imports System.Management
Imports Phidgets.Events

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    ''' <summary>
    ''' Both are set by identification_machine; _DeviceSn ends as ten characters derived from a
    ''' SHA-256 hash, and _IdModule keeps its previous value when no matching WMI object is found.
    ''' </summary>
    Friend _DeviceSn, _IdModule As String
    ''' <summary>
    ''' Set to True when fermeture_des_interfaces starts closing the child windows.
    ''' </summary>
    Friend demarre_secu As Boolean

    ''' <summary>
    ''' Texts read by position: entry 12 is the open-dialog filter, 13 the prefix of Interface1
    ''' titles, and 15 and 58 the search and replacement used to name the merged XML file.
    ''' </summary>
    Private tableau_texte() As String
#End Region

    ''' <summary>
    ''' Stops Timer19, disables thermocouples_prise_temp and reseau_respiratoire, then closes every
    ''' open Form4, Capteur, Form2, Form3, Tableau and Interface1 window, one type at a time in that
    ''' order.
    ''' </summary>
    Private Sub fermeture_des_interfaces()

        Dim numero As Integer
        Dim form_enfant As Form
        Dim form_enfant_form4 As Form4
        Dim form_enfant_form2 As Form2
        Dim form_enfant_form3 As Form3
        Dim form_enfant_capteur As Capteur
        Dim form_enfant_tableau As Tableau
        Dim form_enfant_interface As Interface1
        Dim list As New SortedList
        ' numero keeps counting across all types, so the keys given to the SortedList stay unique,
        ' since Add throws on a duplicate key.
        numero = 0
        demarre_secu = True
        Timer19.Stop()
        thermocouples_prise_temp.Enabled = False
        reseau_respiratoire.Enabled = False
        ' Permet de fermer les fenêtres FORM4
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Form4" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_form4 In list.Values
            form_enfant_form4.Close()
        Next
        list.Clear()

        ' Permet de fermer les fenêtres Capteur
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Capteur" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_capteur In list.Values
            form_enfant_capteur.Close()
        Next
        list.Clear()

        ' Permet de fermer les fenêtres Form2
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Form2" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_form2 In list.Values
            form_enfant_form2.Close()
        Next
        list.Clear()
        ' Permet de fermer les fenêtres Form3
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Form3" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_form3 In list.Values
            form_enfant_form3.Close()
        Next
        list.Clear()
        ' DoEvents lets the queued close messages run before the next window type is scanned.
        Application.DoEvents()
        ' Permet de fermer les fenêtres Tableau
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Tableau" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_tableau In list.Values
            form_enfant_tableau.Close()
            ' Tableau and Interface1 windows are also disposed right after being closed.
            form_enfant_tableau.Dispose()
        Next
        list.Clear()
        Application.DoEvents()
        ' Permet de fermer les fenêtres Interface1 
        For Each form_enfant In My.Application.OpenForms
            If form_enfant.GetType.Name = "Interface1" Then
                list.Add(numero.ToString, form_enfant)
                numero = numero + 1
            End If
        Next
        For Each form_enfant_interface In list.Values
            form_enfant_interface.Close()
            form_enfant_interface.Dispose()
        Next
        list.Clear()
        Application.DoEvents()
    End Sub

    Private Sub fermeture_des_timers()
    End Sub

    ''' <summary>
    ''' Builds a machine identifier from several sources, each in its own Try so that a failing
    ''' query simply adds nothing, then hashes the collected text.
    ''' </summary>
    Private Sub identification_machine()
        _DeviceSn = String.Empty
        Try
            Dim recherche_materiel As New ManagementObjectSearcher("", "")
            ' Exit For keeps only the first returned object's two values.
            For Each objet_materiel As ManagementObject In recherche_materiel.Get()
                _DeviceSn = _DeviceSn + objet_materiel.GetPropertyValue("")
                _DeviceSn = _DeviceSn + objet_materiel.GetPropertyValue("")
                Exit For
            Next
        Catch ex As Exception
        End Try
        Try
            Dim recherche_support As New ManagementObjectSearcher("", "")
            For Each objet_support As ManagementObject In recherche_support.Get()
                ' The first object whose first property equals 2 and whose second property is set
                ' supplies _IdModule.
                If objet_support.GetPropertyValue("") = 2 AndAlso objet_support.GetPropertyValue("") IsNot Nothing Then
                    _IdModule = objet_support.GetPropertyValue("")
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
        ' Further sources are appended only while the collected text is under 1000 characters.
        If Len(_DeviceSn) < 1000 Then
            Try
                Dim recherche_complement As New ManagementObjectSearcher("", "")
                For Each objet_complement As ManagementObject In recherche_complement.Get()
                    If objet_complement.GetPropertyValue("") = 0 Then
                        _DeviceSn += objet_complement.GetPropertyValue("").ToString
                        _DeviceSn = _DeviceSn + objet_complement.GetPropertyValue("")
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
        If Len(_DeviceSn) < 1000 Then
            Dim objet_lecteur, objet_com As Object
            Try
                ' Late-bound COM access: CallByName reads properties by name on objects whose type
                ' is unknown at compile time.
                objet_com = CreateObject("")
                objet_lecteur = CallByName(objet_com, "", CallType.Get, CallByName(objet_com, "", CallType.Get, ""))
                _DeviceSn += CallByName(objet_lecteur, "", CallType.Get).ToString
            Catch ex As Exception
            End Try
        End If
        _DeviceSn += String.Empty
        ' The 64 hex digits of the hash go through lettres and are cut to ten characters; a hash
        ' starting "0A7F" gives "DAAF", because '0' (48) rises in steps of 10 to 68 'D' and '7'
        ' (55) to 65 'A'.
        _DeviceSn = lettres(UCase(sha256(_DeviceSn)), 10)
    End Sub

    ''' <summary>
    ''' Returns a whole number from min up to max - 1, since Rnd stays below 1, so pif(1, 7) gives 1
    ''' to 6; Randomize reseeds from the system timer on each call.
    ''' </summary>
    Public Function pif(ByVal min As Integer, ByVal max As Integer) As Integer
        Randomize()
        Return min + Int(Rnd() * (max - min)).ToString
    End Function
    ''' <summary>
    ''' Runs ten passes; in each, every character from left to right is replaced by its code minus
    ''' the last digit of a neighbour's code: the left neighbour, already changed in this pass, or
    ''' the right one for the first character.
    ''' </summary>
    Public Function codage(ByVal texteacoder As String, ByVal type As Integer) As String

        Dim lettredd, memo_lettre, valeur_type, conteur_lim As Integer
        codage = String.Empty
        valeur_type = type

        For conteur_lim = 1 To 10
            For lettredd = 1 To Len(texteacoder)
                If lettredd = 1 Then
                    ' Mod binds tighter than minus, so only the neighbour's code is reduced: for
                    ' "AB" the first step gives 65 - (66 Mod 10) = 59, wrapped to 85 'U', then 'B'
                    ' gives 66 - (85 Mod 10) = 61, wrapped to 87 'W'.
                    memo_lettre = Asc(Mid(texteacoder, lettredd, 1)) - Asc(Mid(texteacoder, lettredd + 1, 1)) Mod 10
                Else
                    memo_lettre = Asc(Mid(texteacoder, lettredd, 1)) - Asc(Mid(texteacoder, lettredd - 1, 1)) Mod 10
                End If
                ' Codes below 65 wrap by adding 26, which keeps uppercase input inside A to Z.
                If memo_lettre < 65 Then
                    memo_lettre = 90 - (64 - memo_lettre)
                End If
                Mid(texteacoder, lettredd, 1) = Chr(memo_lettre).ToString
            Next
        Next
        codage = texteacoder
    End Function

    ''' <summary>
    ''' Walks right to left and adds the neighbour's last digit, so the left neighbour is still
    ''' encoded, as codage saw it, while the first character uses its already restored right
    ''' neighbour.
    ''' </summary>
    Public Function decodage(ByVal texteacoder As String, ByVal type As Integer) As String

        Dim lettredd, memo_lettre, valeur_type, conteur_lim As Integer
        decodage = String.Empty
        valeur_type = type
        For conteur_lim = 1 To 10
            For lettredd = Len(texteacoder) To 1 Step -1
                If lettredd = 1 Then
                    memo_lettre = Asc(Mid(texteacoder, lettredd, 1)) + Asc(Mid(texteacoder, lettredd + 1, 1)) Mod 10
                Else
                    memo_lettre = Asc(Mid(texteacoder, lettredd, 1)) + Asc(Mid(texteacoder, lettredd - 1, 1)) Mod 10
                End If
                ' Codes above 90 wrap back by subtracting 26, mirroring the wrap in codage.
                If memo_lettre > 90 Then
                    memo_lettre = 64 + (memo_lettre - 90)
                End If
                Mid(texteacoder, lettredd, 1) = Chr(memo_lettre).ToString

            Next
        Next
        decodage = texteacoder

    End Function
    ''' <summary>
    ''' Interleaves the two strings character by character over the length of data1: melange("AB",
    ''' "xy") gives "AxBy", and where data2 is shorter only data1's character is added.
    ''' </summary>
    Public Function melange(ByVal data1 As String, ByVal data2 As String) As String
        Dim lettredd As Integer
        melange = String.Empty
        For lettredd = 1 To Len(data1) Step 1
            melange = melange & Mid(data1, lettredd, 1)
            melange = melange & Mid(data2, lettredd, 1)
        Next lettredd
    End Function
    ''' <summary>
    ''' Keeps the characters at even positions, so Tri_Iduser("AxBy") returns "xy", the second
    ''' string given to melange.
    ''' </summary>
    Public Function Tri_Iduser(ByVal data1 As String) As String
        Dim lettredd As Integer
        Tri_Iduser = String.Empty
        For lettredd = 2 To Len(data1) Step 2
            Tri_Iduser = Tri_Iduser & Mid(data1, lettredd, 1)

        Next lettredd
    End Function
    ''' <summary>
    ''' Keeps characters with codes 65 to 122, raises lower codes by 10 until they pass 64, appends
    ''' codes above 122 unchanged, and stops once longueur characters are collected, so shorter
    ''' input gives a shorter result.
    ''' </summary>
    Public Function lettres(ByVal texteacoder As String, ByVal longueur As Integer) As String
        Dim lettredd, asciicode As Integer
        lettres = String.Empty
        For lettredd = 1 To Len(texteacoder)

            If Asc(Mid(texteacoder, lettredd, 1)) > 64 And Asc(Mid(texteacoder, lettredd, 1)) < 123 Then
                lettres = lettres & Mid(texteacoder, lettredd, 1)
            Else
                asciicode = Asc(Mid(texteacoder, lettredd, 1))

                While asciicode <= 64 And asciicode < 123
                    asciicode = asciicode + 10
                End While
                lettres = lettres & Chr(asciicode)
            End If

            If Len(lettres) = longueur Then Exit For
        Next
    End Function
    ''' <summary>
    ''' Pour obtenir SHA-256 de texte ASCII
    ''' </summary>
    ''' <param name="e">Chaine ASCII</param>
    ''' <returns>SHA-256 en chaine héxadécimale</returns>
    Private Function sha256(ByVal e As String) As String
        Dim r As Integer
        Dim objSHA26Provider As New System.Security.Cryptography.SHA256Managed
        Dim bytSHA26Data As Byte() = System.Text.Encoding.UTF8.GetBytes(e)
        Dim bytHash As Byte() = objSHA26Provider.ComputeHash(bytSHA26Data)
        'Nettoyer le fournisseur
        objSHA26Provider.Clear()
        Dim objBuilder As New System.Text.StringBuilder()
        'Extraire le résultat
        For r = 0 To bytHash.Length - 1
            ' X2 writes each byte as two uppercase hex digits, so the 32-byte hash becomes 64
            ' characters.
            objBuilder.Append(bytHash(r).ToString("X2"))
        Next
        Return objBuilder.ToString()
    End Function
    ''' <summary>
    ''' Same steps as sha256 but with SHA-1, giving 40 uppercase hex digits.
    ''' </summary>
    Private Function sha1(ByVal e As String) As String
        Dim r As Integer
        Dim objSHA1Managed As New System.Security.Cryptography.SHA1Managed
        Dim bytSHA1Data As Byte() = System.Text.Encoding.UTF8.GetBytes(e)
        Dim bytHash As Byte() = objSHA1Managed.ComputeHash(bytSHA1Data)
        'Nettoyer le fournisseur
        objSHA1Managed.Clear()
        Dim objBuilder As New System.Text.StringBuilder()
        'Extraire le résultat
        For r = 0 To bytHash.Length - 1
            objBuilder.Append(bytHash(r).ToString("X2"))
        Next
        Return objBuilder.ToString()
    End Function

    ''' <summary>
    ''' Same steps with MD5, giving 32 uppercase hex digits.
    ''' </summary>
    Private Function md5(ByVal e As String) As String
        Dim r As Integer
        Dim objMD5CSP As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim bytMD5Data As Byte() = System.Text.Encoding.UTF8.GetBytes(e)
        Dim bytHash As Byte() = objMD5CSP.ComputeHash(bytMD5Data)
        'Nettoyer le fournisseur
        objMD5CSP.Clear()
        Dim objBuilder As New System.Text.StringBuilder()
        'Extraire le résultat
        For r = 0 To bytHash.Length - 1
            objBuilder.Append(bytHash(r).ToString("X2"))
        Next
        Return objBuilder.ToString()
    End Function

    ''' <summary>
    ''' Merges XML files chosen together: the first file's schema shapes one table, each file's rows
    ''' are read into it, and the table is written under a name derived from the first file.
    ''' </summary>
    Private Sub Concatener_XML(ByVal e As Object, ByVal r As EventArgs) Handles ToolStripMenuItem7.Click

        Dim fichier As String, numero_fichier As Int16
        Dim dataset_source_texte As DataSet
        fichier = String.Empty
        OpenFileDialog1.Filter = tableau_texte(12)
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.FileName = String.Empty
        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.ShowDialog()
        fichier = OpenFileDialog1.FileName
        ' An empty FileName means the dialog was cancelled or nothing was chosen.
        If fichier = String.Empty Then
            Exit Sub
        End If
        dataset_source_texte = New DataSet
        Dim nombre_fichier_xml_graphe As Int16
        Dim table As New DataTable
        dataset_source_texte.ReadXmlSchema(OpenFileDialog1.FileNames(0))
        table = dataset_source_texte.Tables(0)
        ' ouverture en lecture des fichiers sélectionné 
        nombre_fichier_xml_graphe = OpenFileDialog1.FileNames.GetLength(0)
        For numero_fichier = 0 To nombre_fichier_xml_graphe - 1
            Try
                ' A file that cannot be read is skipped silently, and rows from the other files
                ' are still kept.
                table.ReadXml(OpenFileDialog1.FileNames(numero_fichier))
            Catch ex As Exception
            End Try
        Next numero_fichier
        ' sauvegarde du fichier 
        fichier = Replace(fichier, tableau_texte(15), tableau_texte(58), 1, -1, CompareMethod.Text)
        table.WriteXml(fichier)
        table.Clear()
        table.Dispose()
    End Sub

    ''' <summary>
    ''' Treats dte as a count of days after the pivot date, so dte = 10 gives the pivot plus ten
    ''' days and negative values fall before it.
    ''' </summary>
    Private Function DBLongToDate(ByVal dte As Long) As DateTime
        ' Convert DBTimeStamp to Date
        Const PivotDate As DateTime = #1/1/1970#
        DBLongToDate = DateAdd(DateInterval.Day, dte, PivotDate)
    End Function

    ''' <summary>
    ''' Inverse of DBLongToDate: counts the day boundaries from the pivot to dte, ignoring the time
    ''' of day.
    ''' </summary>
    Private Function DateToDBLong(ByVal dte As Date) As Long
        ' Convert Date to DBTimeStamp
        Const PivotDate As DateTime = #1/1/1970#
        DateToDBLong = DateDiff(DateInterval.Day, PivotDate, dte)
    End Function

    ''' <summary>
    ''' Opens a new Interface1 window under the key "interfaceN" and returns that key.
    ''' </summary>
    Public Function affiche_interface(Carte As String) As String
        ' Static keeps the counter across calls, so successive windows get the keys interface1,
        ' interface2 and so on; it is raised only after the window has been registered and shown.
        Static nbinterface As Integer = 1
        Dim Texte_menu As String

        Texte_menu = "interface" + nbinterface.ToString
        LesFenetres.Add(Texte_menu, New Interface1)
        LesFenetres(Texte_menu).Name = Texte_menu
        LesFenetres(Texte_menu).Titre = tableau_texte(13) + Carte
        LesFenetres(Texte_menu).Show()

        ToolStripMenuItem17.Enabled = True

        ' The main menu entry carries the window's name as Name and its title as Text, so that
        ' AfficheForme can find the window by Name.
        Dim toolstrip_ref = ToolStripMenuItem17.DropDownItems.Add(LesFenetres(Texte_menu).Name, Nothing, AddressOf AfficheForme)

        toolstrip_ref.Name = LesFenetres(Texte_menu).Name.ToString
        toolstrip_ref.Text = LesFenetres(Texte_menu).Titre.ToString


        ' Every other Interface1 window in LesFenetres also gets an entry for the new window in
        ' its own menu.
        For Each f As Interface1 In LesFenetres.Values
            If Texte_menu <> f.Name Then

                toolstrip_ref = f.F_ToolStripMenuItem.DropDownItems.Add(Texte_menu, Nothing, AddressOf AfficheForme)


                toolstrip_ref.Name = Texte_menu
                toolstrip_ref.Text = tableau_texte(13) + Carte

            End If
        Next
        nbinterface += 1
        Return Texte_menu
    End Function

    ''' <summary>
    ''' Click handler for the menu entries added by affiche_interface, both in this form's menu and
    ''' in each Interface1 menu.
    ''' </summary>
    Friend Sub AfficheForme(ByVal sender As Object, ByVal e As System.EventArgs)
        ' For a menu entry ToString gives its Text; if it matches this form's name, this form is
        ' restored instead of a LesFenetres entry.
        If sender.ToString = Name.ToString Then
            ' Restoring the window before Focus brings a minimised window back into view.
            WindowState = FormWindowState.Normal
            Focus()
            Exit Sub
        End If
        ' The entry's Name is the key given to LesFenetres in affiche_interface.
        LesFenetres(sender.Name.ToString).WindowState = FormWindowState.Normal
        LesFenetres(sender.Name.ToString).Focus()
    End Sub

    Private Sub Interface_Click_Menu(ByVal sender As Object, ByVal e As ErrorEventArgs)

    End Sub

    ''' <summary>
    ''' Menu Fenêtres / Automate : ouvre la fenêtre de l'automate.
    ''' </summary>
    Private Sub Automate_Click_Menu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Automate.Show()
    End Sub
End Class
