' A button object that lives as an MDI child of a Tableau panel and exposes one Boolean output
' named "<Name>_Sortie". Load sets the UI culture from Form1.LangueInterface, translates the
' controls, and registers the output both in Tableau_Objets.Hashtable_Sorties_P and as a row in
' DataSet51.Sorties. Clicking Button1 either toggles the Sortie checkbox or sends a timed pulse on
' it. Dragging the form moves it with edge snapping, and releasing it redraws every wire attached
' to the output through tracefil. Edits are kept by calling AcceptChanges on Form1.DataSet41 and
' then rewriting the whole file at Dataset_XmlPath.
Imports System.Threading
Imports System.Globalization.CultureInfo
Imports System.Resources
Public Class Bouton
    '----- variable ---
    Dim restore As Point
    Dim offset As Point
    '----- mode affichage  ------
    Friend Ecran_petit_X As Integer = 70
    Friend Ecran_petit_Y As Integer = 24
    ''' <summary>
    ''' The expanded size, used when the double-click toggle opens the editing fields.
    ''' </summary>
    Dim Ecran_grand_X As Integer = 160
    Dim Ecran_grand_Y As Integer = 142
    '----------------- affichage export -------------
    Dim mode_Selection As Boolean = False
    Dim mode_MouseMove As Boolean = False
    ''' <summary>
    ''' Handled by tracefil in this class, so raising this event redraws the output wires.
    ''' </summary>
    Friend Event Nouvelle_Pos_Sortie()
    '----- variable
    Dim Prefixe_Nom As String = "Bouton"
    Dim Text_Périod_evenement_27 As String = "Sortie"
    ''' <summary>
    ''' Declared Friend so it can be set from outside before Load runs. It is appended directly to
    ''' Prefixe_Nom.
    ''' </summary>
    Friend chaine As String = String.Empty
    ''' <summary>
    ''' Has 11 slots (indices 0 to 10), filled by Traduction from the keys Etat_flag0 through
    ''' Etat_flag10.
    ''' </summary>
    Dim Etat_flag(10) As String
    Dim Tableau_Objets As New Tableau
    ''' <summary>
    ''' GetString looks up entries in the "Acquisition.TRADUCTION" resources of this assembly,
    ''' choosing them by the thread's CurrentUICulture, so the culture must be set before Traduction
    ''' runs.
    ''' </summary>
    Dim rm As System.Resources.ResourceManager = New System.Resources.ResourceManager("Acquisition.TRADUCTION", System.Reflection.Assembly.GetExecutingAssembly())
    Dim monCulture As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("fr-FR")
    Dim monCultureUS As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US")
    Dim monCultureCH As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("zh-CN")

    Private Sub Bouton_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load requires the MDI parent to be set and to be a Tableau, because the form is
        ' converted to that type here.
        Tableau_Objets = Me.MdiParent.FindForm
        Dim ceculture As String = Form1.LangueInterface
            If CeCulture = "English" Then System.Threading.Thread.CurrentThread.CurrentUICulture = monCultureUS
            If CeCulture = "Français" Then System.Threading.Thread.CurrentThread.CurrentUICulture = monCulture
            If CeCulture = "Chinois" Then System.Threading.Thread.CurrentThread.CurrentUICulture = monCultureCH
            ' Any other language value, including an empty one, falls back to French.
            If CeCulture <> "English" And ceculture <> "Français" And CeCulture <> "Chinois" Then System.Threading.Thread.CurrentThread.CurrentUICulture = monCulture
        ' Must run before Nom_Objet is built, since it replaces Prefixe_Nom from
        ' the resources.
        Traduction()

        '=== position attribuée à una création automatique de sortie
        Sortie_Pos_X.Text = Me.Left + 39
        Sortie_Pos_Y.Text = Me.Top + Tableau_Objets.Decalage_Y + 26
        '=== position attribuée à un démarrage par liste
        Lib_Text.DataBindings.Add(New Binding("Text", Button1, "Text", True, DataSourceUpdateMode.OnPropertyChanged))
        ' The save follows the binding, so it sees the typed text in Button1 and its row.
        AddHandler Lib_Text.TextChanged, AddressOf Bouton_MouseMove
        Nom_Objet.Text = Prefixe_Nom & "" & chaine

        '---- creation sortie

        Dim Sortie_Bouton As New Tableau.structure_Sorties
        Sortie_Bouton.Id_Event = "Sortie"
        Sortie_Bouton.Id_Sortie = Me.Name & "_" & Sortie_Bouton.Id_Event  '-----
        Sortie_Bouton.Type_Objet = "Bouton"
        Sortie_Bouton.La_Form_Sortie = Me
        Sortie_Bouton.Type_Sortie = "Analogique"
        Sortie_Bouton.Type_data = "Boolean"
        '---- ajout au tableau + prise en charge valeur initiale chaine
        Tableau_Objets.Hashtable_Sorties_P.Add(Sortie_Bouton.Id_Sortie, Sortie_Bouton)
        '---- ajout dans le xml
        Tableau_Objets.DataSet51.Sorties.AddSortiesRow(Sortie_Bouton.Id_Sortie, Prefixe_Nom & "" & chaine & "_" & Text_Périod_evenement_27, "Boolean")


        ' Each direct child control gets its font size raised by increm_agrandissement points.
        ' Controls nested inside containers are left unchanged.
        If Tableau_Objets.Case_A_Cocher_Agrandissement_form Then
            For Each f As Control In Controls
                Dim taille As Single = f.Font.SizeInPoints
                taille += Tableau_Objets.increm_agrandissement
                f.Font = New Font(f.Font.Name, taille, f.Font.Style)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Runs after Load, so the collapsed size replaces whatever size the designer set.
    ''' </summary>
    Private Sub Bouton_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Width = Ecran_petit_X
        Me.Height = Ecran_petit_Y
    End Sub
    ''' <summary>
    ''' A Static local in an instance method keeps its value for each form between calls. The value
    ''' 0 expands the form and enables the editing fields; the value 1 collapses the form, disables
    ''' them and repaints the parent.
    ''' </summary>
    Private Sub Bouton_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, TestToolStripMenuItem.Click, Nom_Objet.DoubleClick ' mini-maxi parent
        Static x As Short = 0
        Select Case x
            Case 0
                x = 1
                Me.Lib_Text.Enabled = True
                Me.Impulsion.Enabled = True
                Me.Duree_Impulsion.Enabled = True
                Me.Width = Ecran_grand_X
                Me.Height = Ecran_grand_Y
                Me.Focus()
            Case 1
                x = 0
                Me.Lib_Text.Enabled = False
                Me.Impulsion.Enabled = False
                Me.Duree_Impulsion.Enabled = False
                Me.Width = Ecran_petit_X
                Me.Height = Ecran_petit_Y
                Tableau_Objets.Refresh()

        End Select
    End Sub
    ''' <summary>
    ''' Runs on mouse-up and on every location change, with the form itself as sender. Outside edit
    ''' mode nothing is recorded.
    ''' </summary>
    Private Sub Bouton_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseUp, MyBase.LocationChanged
        If Tableau_Objets.mode_edition <> True Then Exit Sub
        ' ------ sortie 
        Pos_X.Text = sender.Left.ToString
        Pos_Y.Text = sender.Top.ToString
        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)
    End Sub
    ''' <summary>
    ''' Also attached to Lib_Text.TextChanged in Load. Each call commits every pending change in
    ''' DataSet41 and rewrites the whole XML file.
    ''' </summary>
    Private Sub Bouton_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseMove ' on bouge la souris sur le contrôle
        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)
    End Sub
    ''' <summary>
    ''' Looks for the smallest n of 1 or more such that "Bouton" &amp; n is not yet a key in
    ''' Objects_Bouton. For example, with Bouton1 and Bouton2 present, the copy becomes Bouton3. The
    ''' literal "Bouton" is used here, not Prefixe_Nom.
    ''' </summary>
    Private Sub Copier_Bouton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2ToolStripMenuItem.Click
        Dim valCnt As Integer = 1
        While Tableau_Objets.Objects_Bouton.ContainsKey("Bouton" & valCnt.ToString())
            valCnt += 1
        End While
        Dim keycolumns(1) As String
        keycolumns(0) = Tableau_Objets.Name
        keycolumns(1) = Me.Name
        ' Bouton rows are keyed on (Id_Tableau, Id_Element).
        Dim row As DataRow = Form1.DataSet41.Bouton.Rows.Find(keycolumns)
        Dim newRow As DataRow = Form1.DataSet41.Bouton.NewRow()
        newRow("Id_Tableau") = row("Id_Tableau")   'Form_panel
        newRow("Id_Element") = "Bouton" & valCnt.ToString
        newRow("num_ordre") = valCnt.ToString
        newRow("Bouton_Lib") = row("Bouton_Lib")
        ' Shifts the copy by 10 px on each axis, so a source at (100, 40) produces a copy at (110,
        ' 50).
        newRow("Pos_X") = row("Pos_X") + 10
        newRow("Pos_Y") = row("Pos_Y") + 10
        newRow("Impulsion") = row("Impulsion")
        newRow("Duree_Impulsion") = row("Duree_Impulsion")
        Form1.DataSet41.Bouton.Rows.Add(newRow)
        Form1.DataSet41.AcceptChanges()
        '----- ecriture xml ------
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)
        ' Edit mode is switched off while chargement_Bouton builds the copy, so the edit-mode
        ' checks in the location and duration handlers skip their saves. It is set back to True
        ' afterwards whatever its earlier value was.
        Tableau_Objets.mode_edition = False
        Tableau_Objets.chargement_Bouton("Bouton" & valCnt.ToString)
        Tableau_Objets.mode_edition = True
    End Sub
    Private Sub Supprimer_Bouton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3ToolStripMenuItem.Click ' Fermeture contrôle
        ' The output is unlinked and its lines are disposed first. Then the dictionary entries,
        ' the Sorties row and the Bouton row are removed, the file is saved and the form closes.
        REMOVE_SORTIE()
        Tableau_Objets.Hashtable_Sorties_P.Remove(Me.Name & "_Sortie")
        Tableau_Objets.Objects_Bouton.Remove(Me.Name)
        '------- supression data xml ---------
        Tableau_Objets.DataSet51.Sorties.Rows.Find(Me.Name & "_Sortie").Delete()
        Form1.DataSet41.Bouton.FindById_TableauId_Element(Tableau_Objets.Name, Me.Name).Delete()
        Form1.DataSet41.AcceptChanges()
        '----- ecriture xml ------
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)
        Tableau_Objets.Refresh()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Blanks the "&lt;Id_Entree&gt;_txt" label on the input form of every link whose Id_Sortie is
    ''' this output. It then disposes and removes every line drawn from this form's "Sortie" event.
    ''' </summary>
    Private Sub REMOVE_SORTIE() '--- supprime sortie automatique 
        mode_Selection = True
        Dim etiquettes As New SortedList(Of String, System.Windows.Forms.Label)
        For Each kpv As KeyValuePair(Of String, Tableau.structure_Liaisons) In Tableau_Objets.Hashtable_Liaisons_P
            Dim liaison = kpv.Value
            If liaison.Id_Sortie = Me.Name & "_Sortie" Then
                Dim CurrentControl As Label = liaison.La_Form_Entree.Controls(kpv.Value.Id_Entree & "_txt")
                ' Labels are gathered by Nom_Objet_Sortie. SortedList.Add throws if two matches
                ' share the same Nom_Objet_Sortie.
                etiquettes.Add(kpv.Value.Nom_Objet_Sortie, CurrentControl)
            End If
        Next kpv

        '---- modif des propriétés du controle ---
        For Each kpv As KeyValuePair(Of String, System.Windows.Forms.Label) In etiquettes
            kpv.Value.Text = String.Empty
        Next

        '------- suppression enregistrement data - xml ------------------
        Form1.DataSet41.AcceptChanges()
        '----- ecriture xml ------
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)
        '------ suppression des lignes -----
Repetition: For Each kpv As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In Tableau_Objets.Objects_ALL_Lignes
            If kpv.Value.Nom_cont = Me.Name Then
                If kpv.Value.Id_Event = "Sortie" Then

                    ' The entry is looked up again under a key rebuilt as
                    ' Id_Form_Id_Ligne_Nom_cont_Id_Event, so it is found only if it was stored
                    ' under that key. All five shapes of the line are disposed.
                    Tableau_Objets.Objects_ALL_Lignes(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event).Ligne_dep.Dispose()
                    Tableau_Objets.Objects_ALL_Lignes(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event).Ligne_fil_1.Dispose()
                    Tableau_Objets.Objects_ALL_Lignes(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event).Ligne_fil_2.Dispose()
                    Tableau_Objets.Objects_ALL_Lignes(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event).Ligne_fil_3.Dispose()
                    Tableau_Objets.Objects_ALL_Lignes(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event).Ligne_fil_com.Dispose()
                    Tableau_Objets.Objects_ALL_Lignes.Remove(kpv.Value.Id_Form & "_" & kpv.Value.Id_Ligne & "_" & kpv.Value.Nom_cont & "_" & kpv.Value.Id_Event)
                    ' Removing an entry invalidates the running For Each, so the scan restarts
                    ' from the beginning. It stops once a full pass finds no matching line.
                    GoTo Repetition
                End If
            End If
        Next kpv
        Tableau_Objets.Refresh()
        mode_Selection = False
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click 'sortie
        ' Holding Shift skips the click, so a Ctrl+Shift unlink click does not also change the
        ' output.
        If My.Computer.Keyboard.ShiftKeyDown = True Then Exit Sub
        If Impulsion.Checked = True Then
            Sortie.Checked = True
            Button1.BackColor = Color.GreenYellow
            ' Timer.Interval is in milliseconds and rejects values below 1. The decimal setting is
            ' rounded to an integer here.
            Duree_Impulsion_Timer.Interval = Convert.ToInt32(Duree_Impulsion_set.Value)
            Duree_Impulsion_Timer.Start()
        Else
            ' Without pulse mode, each click flips Sortie and keeps the button colour in step with
            ' it.
            If Sortie.Checked = True Then
                Sortie.Checked = False
                Button1.BackColor = Nothing
            Else
                Sortie.Checked = True
                Button1.BackColor = Color.GreenYellow
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stopping the timer on the first tick makes the pulse a single event lasting one interval.
    ''' </summary>
    Private Sub Duree_Impulsion_Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Duree_Impulsion_Timer.Tick 'timer envoi impusion
        Duree_Impulsion_Timer.Stop()
        Sortie.Checked = False
        Button1.BackColor = Nothing
    End Sub
    Private Sub Duree_Impulsion_set_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Duree_Impulsion_set.ValueChanged 'duree impulsion
        If Tableau_Objets.mode_edition <> True Then Exit Sub
        ' Mirrors the numeric setting into Duree_Impulsion before saving, and does so only in edit
        ' mode.
        Duree_Impulsion.Text = sender.Value.ToString
        Form1.DataSet41.AcceptChanges()
        '----- ecriture xml ------
        Form1.DataSet41.WriteXml(Tableau_Objets.Dataset_XmlPath)

    End Sub
    Private Sub Impulsion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Impulsion.CheckedChanged 'impulsion

        ' The duration controls are shown only while pulse mode is checked.
        If Impulsion.Checked = True Then
            Duree_text.Visible = True
            Duree_Impulsion_set.Visible = True
        Else
            Duree_text.Visible = False
            Duree_Impulsion_set.Visible = False
        End If
    End Sub
    Private Sub Button1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        ' Ctrl+left drag without Shift starts a drag carrying "<Name>_Sortie". Ctrl+Shift is left
        ' to the removal handler.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If My.Computer.Keyboard.CtrlKeyDown = False Then Exit Sub
        If My.Computer.Keyboard.ShiftKeyDown = True Then Exit Sub
        Button1.DoDragDrop(Me.Name & "_Sortie", DragDropEffects.Copy Or DragDropEffects.Move)
    End Sub
    Private Sub Button1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick ' RESORE ARRANGEMENT 
        ' Ctrl+Shift+left click unlinks the output but keeps the form itself.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If My.Computer.Keyboard.CtrlKeyDown = False Then Exit Sub
        If My.Computer.Keyboard.ShiftKeyDown = False Then Exit Sub
        REMOVE_SORTIE()
    End Sub
    '----- déplacement controle ---
    Private Sub Pos_Depart(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown, Nom_Objet.MouseDown 'bouge le controle départ
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' e holds coordinates relative to the child control, but restore and the later SP both
        ' pass through Me.PointToScreen. The same conversion is applied to both, so it cancels out
        ' in the subtraction.
        restore = Me.PointToScreen(New Point(e.X, e.Y))
        offset = Me.Location
        mode_MouseMove = True
    End Sub
    Private Sub Sub_Pos(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp, Nom_Objet.MouseUp 'bouge le controle stop
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If mode_MouseMove = False Then Exit Sub
        restore = New Point()
        offset = New Point()
        ' The new position is final on release, so the wires are redrawn once here rather than on
        ' every mouse move.
        tracefil()
        mode_MouseMove = False
    End Sub
    Private Sub Pos_Deplacement(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove, Nom_Objet.MouseMove 'bouge le controle hors sortie posypos X
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If mode_MouseMove = False Then Exit Sub
        Dim lx, ly As Long
        Dim SP As System.Drawing.Point = Me.PointToScreen(New Point(e.X, e.Y))
        ' Example: offset (100, 50), restore (300, 200) and cursor SP (320, 205) give lx 120 and
        ' ly 55.
        lx = ((offset.X + SP.X) - restore.X)
        ly = ((offset.Y + SP.Y) - restore.Y)
        If My.Computer.Keyboard.AltKeyDown = False Then '----- + alt = placement sans valeur magnétique
            ' This compares the absolute new coordinate, not the distance moved. With
            ' Valeur_magnetique 10, lx 7 snaps to 0, which pins the form to the left edge.
            If Math.Abs(lx) < Tableau_Objets.Valeur_magnetique Then lx = 0
            If Math.Abs(ly) < Tableau_Objets.Valeur_magnetique Then ly = 0
        End If

        ' Clamps against the primary screen's working area. With a width of 1920, Me.Width 70 and
        ' Valeur_magnetique 10, lx 1845 gives 1855, which exceeds 1850, so lx becomes 1850.
        If lx + Tableau_Objets.Valeur_magnetique > Screen.PrimaryScreen.WorkingArea.Width - Me.Width Then lx = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        If ly + Tableau_Objets.Valeur_magnetique > Screen.PrimaryScreen.WorkingArea.Height - Me.Height Then ly = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        Me.Left = CInt(lx) : Me.Top = CInt(ly)

    End Sub
    '----sous rputine importante
    Public Sub tracefil() Handles Me.Nouvelle_Pos_Sortie
        ' Wire anchor is 39 px right of the form's left edge and Decalage_Y + 26 below its top.
        ' Example: Left 100, Top 50, Decalage_Y 30 gives (139, 106). Keep this in step with the
        ' same formula in Bouton_Load.
        Sortie_Pos_X.Text = Me.Left + 39
        Sortie_Pos_Y.Text = Me.Top + Tableau_Objets.Decalage_Y + 26   ' position vertical du controle dans sa forme
        ' ---- pour toutes les lignes reliées à la sortie du controle
        For Each kpv As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In Tableau_Objets.Objects_ALL_Lignes
            If kpv.Value.Nom_cont = Me.Name Then
                If kpv.Value.Id_Event = "Sortie" Then
                    With kpv.Value
                        ' The text values are converted implicitly to Integer for the Point
                        ' constructor.
                        .Ligne_fil_com.StartPoint = New Point(Sortie_Pos_X.Text, Sortie_Pos_Y.Text)
                        .Ligne_fil_com.EndPoint = New Point(Point.Add(New Point(Sortie_Pos_X.Text, Sortie_Pos_Y.Text), Tableau_Objets.direction_cosse(.Id_Cosse)))
                        .Ligne_fil_1.StartPoint = New Point(.Ligne_dep.EndPoint)
                        .Ligne_fil_1.EndPoint = New Point(Point.Add(.Ligne_dep.EndPoint, Tableau_Objets.coordonnees_fil2(.Id_Couche, .Id_Cosse, .Ligne_dep.EndPoint, .Ligne_fil_com.EndPoint)))
                        .Ligne_fil_3.StartPoint = New Point(.Ligne_fil_com.EndPoint)
                        .Ligne_fil_3.EndPoint = New Point(Point.Add(.Ligne_fil_com.EndPoint, Tableau_Objets.coordonnees_fil4(.Id_Couche, .Id_Cosse, .Ligne_fil_1.EndPoint, .Ligne_fil_com.EndPoint)))
                        .Ligne_fil_2.StartPoint = New Point(.Ligne_fil_1.EndPoint)
                        .Ligne_fil_2.EndPoint = New Point(.Ligne_fil_3.EndPoint)
                    End With

                End If
            End If
        Next kpv
        Tableau_Objets.Refresh()
    End Sub
    '--- aide pour dact ---
    Public Sub Traduction()
        Dim IncrmeItem As Integer
        Dim MonControle As Control
        ' Only direct child controls are translated. A missing resource returns Nothing, which VB
        ' compares as equal to String.Empty, so the control keeps its current text.
        For Each MonControle In Me.Controls
            If rm.GetString(MonControle.Name & "_Text") <> String.Empty Then MonControle.Text = rm.GetString(MonControle.Name & "_Text")
        Next MonControle
        ' Assigned even when the key is missing; in that case Nothing concatenates as an empty
        ' string in the names built during Load.
        Prefixe_Nom = rm.GetString("Sortie_Name")
        Text_Périod_evenement_27 = rm.GetString("Text_Périod_evenement_27")
        '----- context menu -----
        TestToolStripMenuItem.Text = rm.GetString("Param_context_Bouton")
        T2ToolStripMenuItem.Text = rm.GetString("Supprimer_context_Bouton")
        T3ToolStripMenuItem.Text = rm.GetString("Supprimer_context_Bouton_1")
        '---- tableau de string -----
        For IncrmeItem = 0 To Etat_flag.Length - 1
            Etat_flag(IncrmeItem) = rm.GetString("Etat_flag" & IncrmeItem.ToString)
        Next
    End Sub
End Class
