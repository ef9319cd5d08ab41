' Holds menu and timer handlers of the main form. They rebuild the sensor table and save it as
' XML, turn selected log archives into hourly rows per channel, send a notification mail over
' SMTP, open the sensor settings dialog, and check a registration key under the current user's
' registry. The mail fields feed envoyer_mail_li, and chemin_base_capteur names the file that
' init_base_capteur writes. reg_CLE_CODAGE and idsoc drive the key check, which fills CleCSECU and
' InfosVP and sets Secu_gere. montage_LN must run before the key is opened, because it creates the
' subkey that code_daccess_li then opens for writing.
Imports System.Net.Mail
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raw InfosVP registry value as last read by code_daccess_li, or an empty string when the
    ''' value is absent.
    ''' </summary>
    Private InfosVP As String
    ''' <summary>
    ''' Subkey path under HKEY_CURRENT_USER; montage_LN creates it and code_daccess_li opens it
    ''' writable, so it must hold a valid path before the check runs.
    ''' </summary>
    Friend reg_CLE_CODAGE As String
    ''' <summary>
    ''' Reset to False by montage_LN at the start of every check. Set back to True on every outcome
    ''' except the one where the computed key matches CleCSECU directly.
    ''' </summary>
    Private Secu_gere As Boolean
    Friend idsoc As String
    ''' <summary>
    ''' Stored key read from the registry; compared against a value computed from idsoc and InfosVP,
    ''' then decoded for the second comparison.
    ''' </summary>
    Private CleCSECU As String
    ''' <summary>
    ''' Target file of init_base_capteur, which overwrites it with the data of the whole DS_F1
    ''' dataset.
    ''' </summary>
    Friend chemin_base_capteur As String
    Friend smtp_login_mail As String
    ''' <summary>
    ''' Sender and recipient addresses passed to MailMessage. An empty or malformed address makes
    ''' the constructor throw, and envoyer_mail_li shows that error in a message box.
    ''' </summary>
    Friend smtp_mail_to As String
    Friend smtp_mail_from As String
    ''' <summary>
    ''' Host handed to SmtpClient, which then uses its default port.
    ''' </summary>
    Friend smtp_server As String
    Friend envoi_email As String
    Friend longueur_log As String
    ''' <summary>
    ''' A single Capteur form kept for the life of this form. Every ShowDialog reuses it, so
    ''' settings such as Sous_login persist between openings.
    ''' </summary>
    Friend configuration_csecu As New Capteur

    Private Sub init_base_capteur() Handles ToolStripMenuItem9.Click
        ' Any rows loaded earlier, including unsaved edits, are discarded before the fixed list is
        ' written.
        DS_F1.Capteur.Clear()

        Dim row As DataRow


        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "2.0.0.6"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "3.0"
        row(DS_F1.Capteur.Type_voieColumn) = "Vap. Traitée"
        ' Blank cells get String.Empty rather than DBNull, so they serialize as empty elements.
        row(DS_F1.Capteur.Type_capteurColumn) = String.Empty
        row(DS_F1.Capteur.d1Column) = "0.244379"
        row(DS_F1.Capteur.d2Column) = "-780.93"
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = String.Empty
        row(DS_F1.Capteur.Unite_libelleColumn) = String.Empty
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "2.0.0.6"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "3.0"
        row(DS_F1.Capteur.Type_voieColumn) = "H2S"
        row(DS_F1.Capteur.Type_capteurColumn) = String.Empty
        row(DS_F1.Capteur.d1Column) = String.Empty
        row(DS_F1.Capteur.d2Column) = String.Empty
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = String.Empty
        row(DS_F1.Capteur.Unite_libelleColumn) = String.Empty
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.0.1A"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "Vap. Traitée"
        row(DS_F1.Capteur.Type_capteurColumn) = "%LEL"
        row(DS_F1.Capteur.d1Column) = "0.0153531"
        row(DS_F1.Capteur.d2Column) = "-5.96433"
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = "AUT_ME31"
        row(DS_F1.Capteur.Unite_libelleColumn) = "1"
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.0.1B"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "Vap. Traitée"
        row(DS_F1.Capteur.Type_capteurColumn) = "%LEL"
        row(DS_F1.Capteur.d1Column) = "0.244379"
        row(DS_F1.Capteur.d2Column) = "-780.93"
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = "AUT_FILTRE"
        row(DS_F1.Capteur.Unite_libelleColumn) = "5"
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.0.2B"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "Vap. Traitée"
        row(DS_F1.Capteur.Type_capteurColumn) = "%LEL"
        row(DS_F1.Capteur.d1Column) = "0.0357619"
        row(DS_F1.Capteur.d2Column) = "-73.0132"
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = "AUT_ME31"
        row(DS_F1.Capteur.Unite_libelleColumn) = "1"
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.3.1B"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "Vap. Traitée"
        row(DS_F1.Capteur.Type_capteurColumn) = "%LEL"
        row(DS_F1.Capteur.d1Column) = "0.177077"
        row(DS_F1.Capteur.d2Column) = "-179.468"
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        row(DS_F1.Capteur.Unite_abregeColumn) = "AUT_FILTRE"
        row(DS_F1.Capteur.Unite_libelleColumn) = "5"
        DS_F1.Capteur.Rows.Add(row)

        ' Arguments follow the typed table's column order: Id_Capteur (board), Nom_Capteur
        ' (address), Type_voie (quantity), Type_capteur (description), d1 (gain), d2 (offset), d3
        ' (minimum), Systeme (display), Unite_abrege (channel), Unite_libelle (maximum step).
        DS_F1.Capteur.AddCapteurRow("2.0.0.1", "1.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "KM1_100LP", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.1", "5.0", "Vap. Traitée", String.Empty, "0.54485", "-780.93", String.Empty, True, "AUT_DA_61662", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.1", "1.0", "Vap. Traitée", String.Empty, "0.244379", "-39000.0", String.Empty, True, "AUT_CELSIUS", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.2", "0.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "KM1_MR10", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.3", "7.0", "Vap. Traitée", String.Empty, "1.82295", "-3040.19", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.3", "6.0", "Vap. Traitée", String.Empty, "0.54485", "-780.93", String.Empty, True, "AUT_FILTRE", "5")
        DS_F1.Capteur.AddCapteurRow("2.0.0.5", "5.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "KM1_MR10", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.5", "6.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "KM1_100LP", "")
        DS_F1.Capteur.AddCapteurRow("1.0.0.7A", "7.0", "Vap. Traitée", String.Empty, "0.54485", "-780.93", String.Empty, True, "AUT_FILTRE", "5")
        DS_F1.Capteur.AddCapteurRow("2.0.0.5", "7.0", "Vap. Traitée", String.Empty, "1.82295", "-3040.19", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.6", "5.0", "Vap. Traitée", String.Empty, "1.82295", "-3040.19", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("1.0.2.1A", "0.0", "Vap. Traitée", String.Empty, "4.63863", "-4912.35", String.Empty, True, "AUT_EXTRACT", "500")
        DS_F1.Capteur.AddCapteurRow("1.0.0.0", "7.0", "Vap. Traitée", String.Empty, "0.54485", "-780.93", String.Empty, True, "AUT_FILTRE", "5")
        DS_F1.Capteur.AddCapteurRow("1.0.0.0A", "0.0", "Vap. Traitée", String.Empty, "0.344", "-780.93", String.Empty, True, "INVERSE", "2")
        DS_F1.Capteur.AddCapteurRow("1.0.1.0A", "0.0", "Vap. Traitée", String.Empty, "1.62963", "-2.72037", String.Empty, True, "INVERSE", "2")
        DS_F1.Capteur.AddCapteurRow("1.0.0.1A", "0.0", "Vap. Traitée", String.Empty, "1.37016", "-1.08099", String.Empty, True, "INVERSE", "2")
        DS_F1.Capteur.AddCapteurRow("2.0.0.2", "0.0", "Vap. Traitée", String.Empty, "0.337", "-780.93", String.Empty, True, "INVERSE", "2")
        DS_F1.Capteur.AddCapteurRow("2.0.0.3", "7.0", "Vap. Traitée", String.Empty, "0.145477", "-59.8739", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.3", "6.0", "Vap. Traitée", String.Empty, "2.0833", "-209.0", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.5", "5.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "PUITS_LABO", "")
        DS_F1.Capteur.AddCapteurRow("2.0.0.5", "6.0", "Vap. Traitée", String.Empty, "76.1791", "-780.93", String.Empty, True, "AUT_ME31", "2")
        DS_F1.Capteur.AddCapteurRow("2.0.0.1", "1.0", "Vap. Traitée", String.Empty, "0.244379", "-780.93", String.Empty, True, "KM1_MR10", "")
        DS_F1.Capteur.AddCapteurRow("1.0.0.2B", "0.0", "Vap. Traitée", String.Empty, "0.291992", "-32.0887", String.Empty, True, "", "")
        DS_F1.Capteur.AddCapteurRow("1.0.3.1B", "0.0", "Vap. Traitée", String.Empty, "1.21016", "-1.21016", String.Empty, True, "AUT_FILTRE", "5")

        ' The last three rows assign no Unite_abrege or Unite_libelle, so those cells keep the
        ' column defaults instead of the empty strings used above.
        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.2.1A"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "H2S"
        row(DS_F1.Capteur.Type_capteurColumn) = "1.0.2.1A"
        row(DS_F1.Capteur.d1Column) = "0.244379"
        row(DS_F1.Capteur.d2Column) = String.Empty
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.0.0A"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "H2S"
        row(DS_F1.Capteur.Type_capteurColumn) = "1.0.0.0A"
        row(DS_F1.Capteur.d1Column) = String.Empty
        row(DS_F1.Capteur.d2Column) = String.Empty
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        DS_F1.Capteur.Rows.Add(row)

        row = DS_F1.Capteur.NewRow
        row(DS_F1.Capteur.Id_CapteurColumn) = "1.0.1.0A"
        row(DS_F1.Capteur.Nom_CapteurColumn) = "0.0"
        row(DS_F1.Capteur.Type_voieColumn) = "THR"
        row(DS_F1.Capteur.Type_capteurColumn) = "1.0.0.0A"
        row(DS_F1.Capteur.d1Column) = String.Empty
        row(DS_F1.Capteur.d2Column) = String.Empty
        row(DS_F1.Capteur.d3Column) = String.Empty
        row(DS_F1.Capteur.SystemeColumn) = True
        DS_F1.Capteur.Rows.Add(row)

        ' DataSet.WriteXml with only a path writes the data without schema and replaces any
        ' existing file.
        DS_F1.WriteXml(chemin_base_capteur)

    End Sub

    ''' <summary>
    ''' Lets the user pick one or more log XML files and merges them into one Log table. For each
    ''' channel "Vap. Traitée0" to "7" and "H2S0" to "7", it walks the samples in time order and
    ''' emits one row per completed hour. The result is written next to the first selected file with
    ''' "_heure" added to its name.
    ''' </summary>
    Private Sub travailler_archives_VP() Handles ToolStripMenuItem8.Click

        Dim row_Courant As DataRowView
        Dim dS3_Archives_VP As Dataset3
        Dim chemin_archive_mensuel_VP As String = String.Empty

        Dim intervalle As TimeSpan
        Dim heure_depart, heure_fin, heure_fin_precedente, heure_fin_nv As DateTime
        Dim valeur_Integre As Double
        Dim dataview_archive_temp As DataView
        Dim row_nv As Dataset3.LogRow
        Dim DT_archive_mensuel_jour As DataTable
        Dim compteur_voie As Integer
        Dim nombre_f_selectionne As Short

        Dim delta_vol_Integre As Double
        Dim valeur_Courant As String
        Dim independant_hrd As Boolean
        Dim n_f, n_v_f, i0, i1 As Short

        OpenFileDialog1.Filter = textes(12)
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.FileName = String.Empty
        OpenFileDialog1.Multiselect = True
        ' The dialog result is not read. Cancelling leaves FileName as the empty string set above,
        ' which the test further down turns into an early exit.
        OpenFileDialog1.ShowDialog()

        ' With Multiselect, FileName is the first selected file; it serves only to build the
        ' output path.
        chemin_archive_mensuel_VP = OpenFileDialog1.FileName
        dS3_Archives_VP = New Dataset3

        DT_archive_mensuel_jour = New DataTable
        DT_archive_mensuel_jour = dS3_Archives_VP.Log

        If chemin_archive_mensuel_VP = String.Empty Then
            Exit Sub
        End If

        ' FileNames holds every selected path, so its length is the number of archives to merge.
        nombre_f_selectionne = CShort(OpenFileDialog1.FileNames.GetLength(0))
        For n_f = 0 To nombre_f_selectionne - 1
            ' Each ReadXml appends to the same Log table, so samples from all files end up mixed
            ' together and are ordered only by the view's sort.
            dS3_Archives_VP.Log.ReadXml(OpenFileDialog1.FileNames(n_f))
        Next n_f

        ' Expression column that converts the text in Ladate to a DateTime, so the sort below is
        ' chronological rather than alphabetical.
        dS3_Archives_VP.Log.Columns.Add("Date_heure", GetType(DateTime), "Ladate")
        dataview_archive_temp = New DataView(dS3_Archives_VP.Log)
        dataview_archive_temp.Table = dS3_Archives_VP.Log
        ' Orders by channel and then by time. Each pass below still filters on Voie, so the
        ' ordering within a channel is what matters.
        dataview_archive_temp.Sort = "Voie ASC,Date_heure ASC"

        compteur_voie = 0
        delta_vol_Integre = 0.0
        valeur_Courant = String.Empty
        valeur_Integre = 0.0
        independant_hrd = True

        Dim dS3_nv_archive As New Dataset3
        Dim DT_nv_archive As New DataTable
        ' Extra column on the output table; it carries the source path in header rows and the
        ' covered interval in hourly rows.
        dS3_nv_archive.Log.Columns.Add("Description_archive")
        DT_nv_archive = dS3_nv_archive.Log

        ' One header row per selected archive, stamped with the current time in "f" format.
        For n_v_f = 0 To nombre_f_selectionne - 1
            row_nv = dS3_nv_archive.Log.Rows.Add()
            row_nv.Ladate = DateTime.Now.ToString("f")
            row_nv.Libelle = "Delivre par TALVINOR_Autom"
            row_nv("Description_archive") = OpenFileDialog1.FileNames(n_v_f).ToString
        Next n_v_f

        ' Eight channels numbered 0 to 7. Str adds a leading space to non-negative numbers, and
        ' Trim removes it, so names come out as "Vap. Traitée0", not "Vap. Traitée 0".
        For i0 = 0 To 7
            ' Item(0) throws when the merged table has no rows, so an archive with no samples
            ' stops the conversion here.
            row_Courant = dataview_archive_temp.Item(0)

            heure_depart = CDate(row_Courant.Item("Ladate"))
            independant_hrd = True
            valeur_Integre = 0.0
            delta_vol_Integre = 0.0

            For Each row_Courant In dataview_archive_temp
                ' Compares an Object cell with a String under late binding; only exact channel
                ' names match.
                If row_Courant.Item("Voie") = "Vap. Traitée" & Trim(Str(i0)) Then
                    heure_depart = CDate(row_Courant.Item("Ladate"))
                    ' The first sample of a channel sets up the hour windows and the held value;
                    ' nothing is integrated yet.
                    If independant_hrd Then
                        ' Keeping the date and the hour drops minutes and seconds, so the windows
                        ' sit on whole hours. Example: a first sample at 14:37:20 gives heure_fin
                        ' 15:00 and heure_fin_precedente 16:00.
                        heure_fin = heure_depart.Date.AddHours(heure_depart.Hour + 1)
                        heure_fin_precedente = heure_depart.Date.AddHours(heure_depart.Hour + 2)

                        ' Start of the segment still to integrate. The held value applies from
                        ' here until the next sample.
                        heure_fin_nv = heure_fin

                        ' Values are treated as a step function: each sample's value holds until
                        ' the next sample of the same channel.
                        valeur_Courant = row_Courant.Item("Valeur")


                        independant_hrd = False
                    Else

                        ' Samples before the first whole hour only refresh the held value, so time
                        ' before heure_fin never enters an hourly row.
                        If heure_depart <= heure_fin Then
                            valeur_Courant = row_Courant.Item("Valeur")


                        Else
                            ' Inside the open hour, the held value times its duration is added to
                            ' the running area. Example: 10 held from 15:00 to 15:20 adds 1200 ×
                            ' 10 = 12000.
                            If heure_depart < heure_fin_precedente Then
                                intervalle = heure_depart - heure_fin_nv
                                valeur_Integre += intervalle.TotalSeconds * Val(valeur_Courant)
                                heure_fin_nv = heure_depart
                                valeur_Courant = row_Courant.Item("Valeur")
                                delta_vol_Integre += intervalle.TotalSeconds
                            Else

                                ' A sample at or past the hour's end closes that hour. The held
                                ' value's area up to the boundary is added, and dividing by 3600
                                ' gives the time-weighted average. Example: 10 for 20 minutes then
                                ' 40 for 40 minutes gives (12000 + 96000) / 3600 = 30.
                                intervalle = heure_fin_precedente - heure_fin_nv
                                valeur_Integre += intervalle.TotalSeconds * Val(valeur_Courant)
                                delta_vol_Integre += intervalle.TotalSeconds
                                valeur_Integre = valeur_Integre / 3600
                                ' One row is written per hour boundary the new sample has reached,
                                ' so a gap of several hours still yields one row per hour.
                                Do While heure_depart >= heure_fin_precedente
                                    row_nv = dS3_nv_archive.Log.Rows.Add()

                                    ' Each row is labelled with the end of its hour, for example
                                    ' "16" for the 15:00–16:00 hour.
                                    row_nv.Ladate = heure_fin_precedente.ToString("dd/MM/yy HH")
                                    row_nv.Libelle = row_Courant.Item("Libelle")
                                    row_nv.Voie = row_Courant.Item("Voie")
                                    ' Format "000.00" pads the average, so 30 becomes "030.00" and
                                    ' 7.5 becomes "007.50".
                                    row_nv.Valeur = valeur_Integre.ToString("000.00")
                                    row_nv("Description_archive") = "de " + heure_fin.ToString + " à " + heure_fin_precedente.ToString

                                    ' Both bounds move forward one hour, keeping the window
                                    ' exactly one hour wide.
                                    heure_fin = heure_fin.Date.AddHours(heure_fin.Hour + 1)

                                    heure_fin_precedente = heure_fin_precedente.Date.AddHours(heure_fin_precedente.Hour + 1)
                                    heure_fin_nv = heure_fin
                                    ' Hours crossed without any sample report the held value
                                    ' itself as their average. Example: value 10 last seen at
                                    ' 15:20, next sample at 18:10, writes rows for 16:00 (the
                                    ' integrated average), then 17:00 and 18:00 with 10.
                                    valeur_Integre = Val(valeur_Courant)

                                Loop

                                ' The part of the new hour before this sample still ran at the old
                                ' value; in the example above, 600 s × 10 starts the 18:00–19:00
                                ' area before 18:10's value becomes the held one.
                                intervalle = heure_depart - heure_fin
                                valeur_Integre = intervalle.TotalSeconds * Val(valeur_Courant)
                                delta_vol_Integre = intervalle.TotalSeconds
                                valeur_Courant = row_Courant.Item("Valeur")

                                heure_fin_nv = heure_depart

                            End If

                        End If
                    End If

                End If
            Next row_Courant
        Next i0

        ' Same hour windows for the H2S channels, but each hourly figure is built from the change
        ' between the new sample and the held value rather than from an area.
        For i1 = 0 To 7
            row_Courant = dataview_archive_temp.Item(0)

            heure_depart = CDate(row_Courant.Item("Ladate"))
            independant_hrd = True
            valeur_Integre = 0.0
            delta_vol_Integre = 0.0

            For Each row_Courant In dataview_archive_temp
                If row_Courant.Item("Voie") = "H2S" & Trim(Str(i1)) Then
                    heure_depart = CDate(row_Courant.Item("Ladate"))
                    If independant_hrd Then
                        heure_fin = heure_depart.Date.AddHours(heure_depart.Hour + 1)
                        heure_fin_precedente = heure_depart.Date.AddHours(heure_depart.Hour + 2)

                        heure_fin_nv = heure_fin

                        valeur_Courant = row_Courant.Item("Valeur")


                        independant_hrd = False
                    Else

                        ' Samples strictly between heure_fin and heure_fin_precedente match
                        ' neither branch and leave the held value and segment start untouched.
                        If heure_depart <= heure_fin Then
                            valeur_Courant = row_Courant.Item("Valeur")
                            heure_fin_nv = heure_depart

                        ElseIf heure_depart >= heure_fin_precedente Then
                            intervalle = heure_depart - heure_fin_nv
                            ' The value difference times the elapsed hours. Example: held 12, new
                            ' sample 18 arriving 5400 s after the segment start, gives 6 × 1.5 =
                            ' 9. Subtracting from the cell is late-bound and throws on non-numeric
                            ' text, whereas Val would return 0.
                            valeur_Integre = (row_Courant.Item("Valeur") - Val(valeur_Courant)) * intervalle.TotalSeconds / 3600
                            Do While heure_depart >= heure_fin_precedente
                                row_nv = dS3_nv_archive.Log.Rows.Add()

                                row_nv.Ladate = heure_fin_precedente.ToString("dd/MM/yy HH")
                                row_nv.Libelle = row_Courant.Item("Libelle")
                                row_nv.Voie = row_Courant.Item("Voie")
                                row_nv.Valeur = valeur_Integre.ToString("000.00")
                                row_nv("Description_archive") = "de " + heure_fin.ToString + " à " + heure_fin_precedente.ToString

                                heure_fin = heure_fin.Date.AddHours(heure_fin.Hour + 1)

                                heure_fin_precedente = heure_fin_precedente.Date.AddHours(heure_fin_precedente.Hour + 1)
                                valeur_Courant = row_Courant.Item("Valeur")
                                heure_fin_nv = heure_depart
                                intervalle = heure_depart - heure_fin_nv
                                valeur_Integre = (row_Courant.Item("Valeur") - Val(valeur_Courant)) * intervalle.TotalSeconds / 3600

                            Loop

                            valeur_Courant = row_Courant.Item("Valeur")
                            heure_fin_nv = heure_depart
                            intervalle = heure_depart - heure_fin_nv
                            valeur_Integre = (row_Courant.Item("Valeur") - Val(valeur_Courant)) * intervalle.TotalSeconds / 3600

                        End If
                    End If

                End If
            Next row_Courant
        Next i1

        ' Case-insensitive replacement of every ".xml" in the first selected path. A path without
        ' ".xml" is left unchanged, and the write below would then replace that archive.
        chemin_archive_mensuel_VP = Replace(chemin_archive_mensuel_VP, ".xml", "_heure.xml", 1, -1, CompareMethod.Text)
        ' DataTable.WriteXml writes only this table's rows, header and hourly rows together,
        ' without schema.
        DT_nv_archive.WriteXml(chemin_archive_mensuel_VP)
        ' Both datasets are cleared and disposed, so nothing from this conversion remains in
        ' memory for the next one.
        dS3_nv_archive.Log.Clear()
        dS3_nv_archive.Dispose()
        dS3_Archives_VP.Log.Clear()
        dS3_Archives_VP.Dispose()
    End Sub

    ''' <summary>
    ''' The menu entry only forwards to envoyer_mail_li, which builds and sends the message.
    ''' </summary>
    Private Sub envoyer_mail(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        envoyer_mail_li()
    End Sub
    ''' <summary>
    ''' Subject and body are two texts from textes, each followed by the current time in the format
    ''' stored in textes(8). An invalid format string throws FormatException, which the Catch shows.
    ''' </summary>
    Private Sub envoyer_mail_li()
        Try
            Dim monMessage As New MailMessage(smtp_mail_from, smtp_mail_to)
            Dim monSmtp As New SmtpClient(smtp_server)
            monMessage.Subject = textes(7) + DateTime.Now.ToString(textes(8))
            monMessage.BodyEncoding = System.Text.Encoding.UTF8
            monMessage.Body = textes(9) + DateTime.Now.ToString(textes(8))
            ' SendAsync returns at once. Errors during delivery are reported through the client's
            ' SendCompleted event, so the Catch only sees errors raised while building or starting
            ' the send.
            monSmtp.SendAsync(monMessage, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Places the shared settings form at 100,100 and shows it modally. The same instance is
    ''' reused, so values left from a previous opening are still there.
    ''' </summary>
    Private Sub mnu_carac_capteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Config_Capteur.Click

        configuration_csecu.Top = 100
        configuration_csecu.Left = 100

        configuration_csecu.WindowState = FormWindowState.Normal
        configuration_csecu.ShowDialog()
    End Sub

    Private Sub mnu_Percu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' The timer is stopped first, so the check runs once per start. The modal dialogs opened
    ''' inside code_daccess_li keep pumping messages, so the timer could otherwise fire again during
    ''' the check.
    ''' </summary>
    Private Sub timer_securite_off_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_securite_off.Tick

        timer_securite_off.Stop()

        code_daccess_li()
    End Sub
    ''' <summary>
    ''' Ensures the subkey exists, reads CleCSECU and InfosVP, and chooses one of four outcomes.
    ''' Missing values show the first status text and the registration panel. A direct match writes
    ''' EtatVP and returns quietly. A decoded match writes another EtatVP, marks the settings form
    ''' Sous_login and opens it. Any other key shows the "2Arret" status and the panel, then falls
    ''' through to the common ending.
    ''' </summary>
    Private Sub code_daccess_li()

        montage_LN()
        Dim rk As Microsoft.Win32.RegistryKey
        ' Opened writable so EtatVP can be stored; montage_LN has just created the subkey, so the
        ' handle is expected to be non-null here.
        rk = Registry.CurrentUser.OpenSubKey(reg_CLE_CODAGE, True)

        ' GetValue returns the given default when the value is absent, so a missing entry reads as
        ' an empty string.
        CleCSECU = rk.GetValue("CleCSECU", String.Empty)


        InfosVP = rk.GetValue("InfosVP", String.Empty)


        ' Either value being absent skips both key comparisons and goes straight to the ending
        ' shared with the no-match case.
        If CleCSECU = String.Empty Or InfosVP = String.Empty Then
            Secu_gere = True
            Focus_SECUGERE("Marche SECUGERE (1banalisee)", "bbl")

            montage_enervage()

        Else

            ' A value computed by codage from idsoc and the uppercased, filtered InfosVP must
            ' equal the stored key exactly for the quiet path to be taken.
            If codage(melange(idsoc, lettres(UCase(filtrer_infos(InfosVP)), 10)), 7) = CleCSECU Then

                Try
                    ' Failures to write EtatVP are ignored, so the outcome of the check does not
                    ' depend on the write succeeding.
                    rk.SetValue("EtatVP", "2")
                    rk.Flush()

                Catch ex As Exception

                End Try

                ' This path leaves Secu_gere False, shows no message and keeps the form enabled.
                rk.Close()
                Exit Sub
            End If

            ' Second test in the opposite direction: the stored key is decoded, passed through
            ' Tri_Iduser, and compared with the same value taken from InfosVP.
            If lettres(UCase(filtrer_infos(InfosVP)), 10) = Tri_Iduser(decodage(CleCSECU, 7)) Then

                Try
                    rk.SetValue("EtatVP", "0.244379")
                    rk.Flush()
                Catch ex As Exception

                End Try

                Secu_gere = True
                configuration_csecu.Sous_login = True
                Focus_SECUGERE("Marche Sous Login", "bbl")
                montage_enervage()
                MsgBox(textes(10), MsgBoxStyle.OkOnly, Nothing)
                ' The main form is disabled before the settings dialog opens, and no method here
                ' enables it again.
                Me.Enabled = False
                configuration_csecu.Sous_login = True
                ' ShowDialog on a form that is already visible throws InvalidOperationException,
                ' so an already open settings form only receives focus.
                If configuration_csecu.Visible Then
                    configuration_csecu.Focus()
                Else
                    configuration_csecu.ShowDialog()
                End If

                Exit Sub
            End If


            ' Reached when both comparisons fail; the code then continues to the common ending
            ' below.
            Secu_gere = True
            Focus_SECUGERE("Marche SECUGERE (2Arret)", "bbl")

            montage_enervage()
        End If

        ' Only the missing-values and no-match outcomes reach this point; both matching outcomes
        ' have already returned.
        Try
            rk.SetValue("EtatVP", "-780.93")
            rk.Flush()
        Catch ex As Exception

        End Try

        rk.Close()
        ' The same lock-out as the second outcome follows, but with message textes(11).
        MsgBox(textes(11), MsgBoxStyle.OkOnly, Nothing)
        Me.Enabled = False
        configuration_csecu.Sous_login = True
        If configuration_csecu.Visible Then
            configuration_csecu.Focus()
        Else
            configuration_csecu.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Prépare la vérification : la clé de registre du programme est créée, vide, si elle n'existe
    ''' pas encore, pour que les valeurs puissent y être lues et l'état y être écrit.
    ''' </summary>
    Private Sub montage_LN()
        ' Every check starts with Secu_gere False, so a direct key match leaves it False.
        Secu_gere = False
        ' The handle returned by CreateSubKey is closed at once, because code_daccess_li opens its
        ' own writable handle.
        Registry.CurrentUser.CreateSubKey(reg_CLE_CODAGE).Close()
    End Sub

    ''' <summary>
    ''' Affiche dans la fenêtre principale l'état de la vérification et son code.
    ''' </summary>
    Private Sub Focus_SECUGERE(ByVal etat As String, ByVal code As String)
        ' Every call in this code passes "bbl" as the code, stored in Tag next to the status text.
        Maintenance.Text = etat
        Maintenance.Tag = code
        Maintenance.Visible = True
    End Sub

    ''' <summary>
    ''' Sans clé reconnue, le panneau d'enregistrement reste affiché.
    ''' </summary>
    Private Sub montage_enervage()
        Tp_reseau.Visible = True
    End Sub

    ''' <summary>
    ''' Les informations sont comparées telles qu'elles sont enregistrées.
    ''' </summary>
    Private Function filtrer_infos(ByVal infos As String) As String
        Return infos
    End Function

    ''' <summary>
    ''' Ouvre le tableau de bord avec sa disposition enregistrée.
    ''' </summary>
    Private Sub ToolStripMenuItemModifierPavé_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemModifierPavé.Click
        ' Show has no further effect on a form that is already visible, so Activate is what brings
        ' an open board to the front.
        Tableau.Show()
        Tableau.Activate()
    End Sub
End Class
