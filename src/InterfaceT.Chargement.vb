' Loads and manages one interface block placed on a Tableau MDI parent form. On load it picks the
' UI culture, then for each slot of the analog-output, end-input, end-output and spare arrays it
' creates a pair of labels whose text holds the x and y coordinates where wires attach, and it
' registers every end input, end output and spare as an output in the parent's Hashtable_Sorties_P
' and in the Sorties table of DataSet51. Shown sizes the form and hooks the analog output labels,
' whose text names the linked output. Moves, link changes, copying and deletion write
' Form1.DataSet41 to the parent's Dataset_XmlPath, but moves and link edits are saved only while
' mode_edition is True. Deletion from the menu removes what Load registered and clears the links
' that other blocks hold to this one.
Imports System.Globalization
Imports System.Threading
Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

#Region "Variables"

    ''' <summary>
    ''' Filled in Shown from the text of the controls EA0_txt to EA7_txt, so by then it must hold at
    ''' least eight elements.
    ''' </summary>
    Private text_Analogs_Input() As String
    ''' <summary>
    ''' Slot names: each one is the prefix of a control named name &amp; "_txt" and of the "_cosse"
    ''' and "_cossetop" coordinate labels that Load creates.
    ''' </summary>
    Private text_Analogs_Output() As String
    Private text_End_Inputs() As String
    Private text_End_Outputs() As String
    Private text_Spare() As String
    ''' <summary>
    ''' Set once a menu deletion starts, so the Close() that ends the deletion does not run the
    ''' removal a second time.
    ''' </summary>
    Private is_Deleting As Boolean
    Private Type_Objet As String
    Private id_Spare As String
    Private id_Inputs As String
    Private id_Outputs As String
    Friend Obj As String
    ''' <summary>
    ''' The parent Tableau form, which holds the shared outputs, links, wires and the edit-mode
    ''' flag.
    ''' </summary>
    Private objCAO As Tableau
    Dim cultInfo As CultureInfo
    Dim cultInfo_en As CultureInfo
    Dim cultInfo_de As CultureInfo

#End Region

#Region "Form"


    Private Sub InterfaceT_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' objCAO must be set before anything else here, because every registration below goes
        ' through it.
        objCAO = MdiParent.FindForm
        Dim valeur As String = Form1.LangueInterface
        ' An unrecognised language falls back to the same culture as Français. The culture is set
        ' before Traduction() so that it uses that culture.
        If valeur = "English" Then
            Thread.CurrentThread.CurrentUICulture = Culture_B
        ElseIf valeur = "Français" Then
            Thread.CurrentThread.CurrentUICulture = Culture_A
        ElseIf valeur = "de" Then
            Thread.CurrentThread.CurrentUICulture = Culture_C
        Else
            Thread.CurrentThread.CurrentUICulture = Culture_A
        End If
        Traduction()

        Nom_Objet.Text = Type_Objet & My.Resources.ObjectPointIDGlue & Obj
        Obj_SL.Text = Nom_Objet.Text & My.Resources.OutputIDCore
        ' One-way binding: the indicator follows the visibility of Analog_Subject_Out_P, and
        ' DataSourceUpdateMode.Never stops changes on the indicator from flowing back.
        Indicateur_SL.DataBindings.Add(New Binding("Visible", Analog_Subject_Out_P, "Visible", True, DataSourceUpdateMode.Never))


        Dim i As Integer = 0
        i = 0
        Dim valtext As String

        ' Each slot gets two labels that are not meant to be read. Their Text holds the x and y
        ' where a wire attaches, and they are all stacked at (20,400). Analog outputs sit on the
        ' top row, 29 pixels apart: with Left = 100, slot 2 gives x = 100 + 15 + 58 = 173.
        For Each valtext In text_Analogs_Output

            Dim tb As New Label
            tb.Name = valtext.ToString & "_cosse"
            tb.Text = Me.Left + 15 + i * 29
            tb.Location = New Point(20, 400)
            Me.Controls.Add(tb)

            Dim tbtop As New Label
            tbtop.Name = valtext + "_cossetop"
            tbtop.Text = Me.Top + objCAO.Decalage_Y + 2
            tbtop.Location = New Point(20, 400)
            Me.Controls.Add(tbtop)

            i = i + 1

        Next

        i = 0

        For Each valtext In text_End_Inputs

            Dim tb As New Label
            tb.Name = valtext.ToString & "_cosse"

            tb.Text = Me.Left + 15 + i * 29
            tb.Location = New Point(20, 400)
            Me.Controls.Add(tb)

            Dim tbtop As New Label
            tbtop.Name = valtext + "_cossetop"
            ' End inputs use the same x spacing as the analog outputs but sit 99 pixels lower, on
            ' the bottom edge.
            tbtop.Text = Me.Top + objCAO.Decalage_Y + 99
            tbtop.Location = New Point(20, 400)
            Me.Controls.Add(tbtop)

            ' Each end input is also published as an analog output of this block, keyed Name &
            ' OutputIDGlue & slot in both the hashtable and the Sorties table. Closing removes it
            ' with the same key.
            Dim new_Line_I As New Tableau.structure_Sorties
            new_Line_I.Id_Event = valtext
            new_Line_I.Id_Sortie = Name & My.Resources.OutputIDGlue & new_Line_I.Id_Event
            new_Line_I.Type_Objet = My.Resources.ObjectPointIDCore
            new_Line_I.La_Form_Sortie = Me
            new_Line_I.Type_Sortie = My.Resources.OutputOutputAnalogField
            new_Line_I.Type_data = My.Resources.AnalogField
            objCAO.Hashtable_Sorties_P.Add(new_Line_I.Id_Sortie, new_Line_I)

            ' The second column is a label built from the object name, id_Inputs and the loop
            ' index, so the numbering follows the order of the array.
            objCAO.DataSet51.Sorties.AddSortiesRow(new_Line_I.Id_Sortie, Type_Objet & My.Resources.ObjectPointIDGlue & Obj & My.Resources.InterfaceT_vb_9 & id_Inputs & i.ToString, My.Resources.AnalogField)

            i = i + 1
        Next

        i = 0

        For Each valtext In text_End_Outputs

            Dim tb As New Label
            tb.Name = valtext.ToString & "_cosse"

            ' End outputs are shifted a further 15 pixels to the right of the analog slots, which
            ' puts slot 0 at Left + 30.
            tb.Text = Me.Left + 15 + i * 29 + 15
            tb.Location = New Point(20, 400)
            Me.Controls.Add(tb)

            Dim tbtop As New Label
            tbtop.Name = valtext + "_cossetop"
            tbtop.Text = Me.Top + objCAO.Decalage_Y + 2
            tbtop.Location = New Point(20, 400)
            Me.Controls.Add(tbtop)

            Dim new_Line_E As New Tableau.structure_Sorties
            new_Line_E.Id_Event = valtext
            new_Line_E.Id_Sortie = Name & My.Resources.OutputIDGlue & new_Line_E.Id_Event
            new_Line_E.Type_Objet = My.Resources.ObjectPointIDCore
            new_Line_E.La_Form_Sortie = Me
            new_Line_E.Type_Sortie = My.Resources.OutputOutputAnalogField
            new_Line_E.Type_data = My.Resources.AnalogField
            objCAO.Hashtable_Sorties_P.Add(new_Line_E.Id_Sortie, new_Line_E)

            objCAO.DataSet51.Sorties.AddSortiesRow(new_Line_E.Id_Sortie, Type_Objet & My.Resources.ObjectPointIDGlue & Obj & My.Resources.InterfaceT_vb_9 & id_Outputs & i.ToString, My.Resources.AnalogField)

            i = i + 1
        Next

        i = 0

        For Each valtext In text_Spare

            Dim tb As New Label
            tb.Name = valtext.ToString & "_cosse"

            ' Spares form two columns of four: indexes 0 to 3 go on the left edge, and 4 and above
            ' go 233 pixels further right.
            If i < 4 Then

                tb.Text = Me.Left + 2

            Else

                tb.Text = Me.Left + 235

            End If

            tb.Location = New Point(20, 400)
            Me.Controls.Add(tb)

            Dim tbtop As New Label
            tbtop.Name = valtext + "_cossetop"

            ' Rows step down by 14 pixels, and the row count restarts for the right column: i = 5
            ' gives Top + 14 + Decalage_Y + 36.
            If i < 4 Then

                tbtop.Text = Me.Top + i * 14 + objCAO.Decalage_Y + 36

            Else

                tbtop.Text = Me.Top + (i - 4) * 14 + objCAO.Decalage_Y + 36

            End If

            tbtop.Location = New Point(20, 400)
            Me.Controls.Add(tbtop)


            Dim new_Line_cc As New Tableau.structure_Sorties
            new_Line_cc.Id_Event = valtext
            new_Line_cc.Id_Sortie = Name & My.Resources.OutputIDGlue & new_Line_cc.Id_Event
            new_Line_cc.Type_Objet = My.Resources.ObjectPointIDCore
            new_Line_cc.La_Form_Sortie = Me
            ' Spares are published as visibility outputs carrying VFData rather than analog data.
            new_Line_cc.Type_Sortie = "Visible"
            new_Line_cc.Type_data = My.Resources.VFData
            objCAO.Hashtable_Sorties_P.Add(new_Line_cc.Id_Sortie, new_Line_cc)

            objCAO.DataSet51.Sorties.AddSortiesRow(new_Line_cc.Id_Sortie, Type_Objet & My.Resources.ObjectPointIDGlue & Obj & My.Resources.InterfaceT_vb_9 & id_Spare & i.ToString, My.Resources.VFData)

            i = i + 1
        Next

        ' Enlargement adds increm_agrandissement points to the font of each top-level control,
        ' including the coordinate labels just added. This loop does not reach controls nested
        ' inside containers.
        If objCAO.Case_A_Cocher_Agrandissement_form Then

            For Each Objet As Control In Me.Controls

                Dim SizeF As Single
                SizeF = Objet.Font.SizeInPoints
                SizeF = SizeF + objCAO.increm_agrandissement
                Dim ft As New Font(Objet.Font.Name, SizeF, Objet.Font.Style)
                Objet.Font = ft

            Next

        End If

    End Sub
    Private Sub InterfaceT_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        ' The size comes from Taille_X_P and Taille_Y_P and is applied in Shown, after Load has
        ' run.
        Me.Width = Taille_X_P
        Me.Height = Taille_Y_P

        Dim i As Integer = 0
        i = 0
        While i < 8
            text_Analogs_Input(i) = Me.Controls("EA" + i.ToString + "_txt").Text
            i = i + 1
        End While

        ' The handlers are attached only now, so text given to these labels before Shown does not
        ' trigger a link reload or a save.
        For Each valtext In text_Analogs_Output

            AddHandler Me.Controls(valtext + "_txt").TextChanged, AddressOf Analog_txt_TextChanged
        Next

        ' An existing subject output replaces in Obj_SL the default text set in Load, and Timer_P
        ' is started with a 1 ms interval.
        If Analog_Subject_Out_P.Text <> String.Empty Then
            Nouvelle_SL(Analog_Subject_Out_P.Text)
            Timer_P.Interval = 1
            Timer_P.Start()

        End If
    End Sub

    ''' <summary>
    ''' Also handles MouseUp. sender is late-bound and is this form for both events.
    ''' </summary>
    Private Sub InterfaceT_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.MouseUp, Me.LocationChanged

        ' While mode_edition is False (during loading or duplication), moves are neither recorded nor
        ' saved.
        If objCAO.mode_edition = False Then
            Exit Sub
        End If
        ' Records the new position in Pos_X and Pos_Y, then commits DataSet41 and writes the whole
        ' set to the parent's XML file on every move.
        Pos_X.Text = sender.Left.ToString
        Pos_Y.Text = sender.Top.ToString

        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

    End Sub

    ''' <summary>
    ''' Le texte de l'étiquette d'un emplacement est la sortie qui lui est liée : quand il change, le
    ''' tableau retrace le fil de l'emplacement, et la disposition est enregistrée hors chargement.
    ''' </summary>
    Private Sub Analog_txt_TextChanged(sender As Object, e As System.EventArgs)
        ' The link id is Name & OutputIDGlue & the first three characters of the sender's name, so
        ' slot names must be exactly three characters long before "_txt". The link is reloaded
        ' even outside edit mode; only the save is skipped.
        objCAO.chargement_Liaison(Name & My.Resources.OutputIDGlue & Mid(sender.Name, 1, 3))
        If objCAO.mode_edition = False Then Exit Sub
        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)
    End Sub

    ''' <summary>
    ''' Public so that the displayed subject output can be updated from outside; Shown uses it to
    ''' set the first value.
    ''' </summary>
    Public Sub Nouvelle_SL(ByVal val As String)
        Obj_SL.Text = val
    End Sub

    Private Sub Copier_Pave(sender As Object, e As System.EventArgs) Handles T2ToolStripMenuItem.Click

        ' Finds the lowest free number: if ObjectPointIDCore1 and ObjectPointIDCore2 are already
        ' in Hashtable_Objet_Form_P, Itère ends at 3.
        Dim Itère As Integer = 1
        While objCAO.Hashtable_Objet_Form_P.ContainsKey(My.Resources.ObjectPointIDCore.ToString + Itère.ToString)
            Itère = Itère + 1
        End While

        Dim PK1 As String = objCAO.Name
        Dim PK2 As String = Me.Name
        Dim value(1) As String
        value(0) = PK1
        value(1) = PK2


        ' The Interf row is found by its two-part key (tableau name, element name) and must exist.
        ' The copy keeps all its values except a new id, a new order number and a position moved
        ' 10 pixels down and right.
        Dim dRow As DataRow = Form1.DataSet41.Interf.Rows.Find(value)
        Dim drNewRow As DataRow = Form1.DataSet41.Interf.NewRow()
        drNewRow.ItemArray = dRow.ItemArray
        drNewRow("Id_Element") = My.Resources.ObjectPointIDCore.ToString & Itère.ToString
        drNewRow("num_ordre") = Itère.ToString
        drNewRow("Pos_X") = dRow("Pos_X") + 10
        drNewRow("Pos_Y") = dRow("Pos_Y") + 10

        ' The new row is committed and written to the file before the copy is loaded under its new
        ' id.
        Form1.DataSet41.Interf.Rows.Add(drNewRow)
        Form1.DataSet41.AcceptChanges()

        Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

        ' mode_edition is switched off while the copy loads so that its LocationChanged handler
        ' does not save the file halfway through. It is switched back on before the links are
        ' reloaded.
        objCAO.mode_edition = False

        objCAO.chargement_Interface(My.Resources.ObjectPointIDCore.ToString & Itère.ToString)

        objCAO.mode_edition = True

        ' Links are reloaded for the new id once for each of the eight resource suffixes.
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.InputIDCoreOutputIDCore)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.OutputIDCoreInputIDCore)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.OutputIDCoreOutputIDCore)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.InputIDCoreInputIDCore)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.OutputIDCoreOutputIDCore2)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.InputIDCoreString)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.InputIDCoreString2)
        objCAO.chargement_Liaison(My.Resources.ObjectPointIDCore.ToString & Itère.ToString & My.Resources.InputIDCoreString3)

    End Sub

    Private Sub InterfaceT_Closing(sender As Object, e As System.EventArgs) Handles Me.FormClosing, T3ToolStripMenuItem.Click

        ' Le pavé qui se ferme ou est supprimé lâche la fenêtre de sa carte.
        Lacher_Fenetre_Carte()
        ' Seul le menu Supprimer retire le pavé et ses lignes enregistrées. Le Close() de la fin
        ' revient ici une fois le pavé retiré; fermer le tableau ou le programme le garde.
        If is_Deleting Or sender IsNot T3ToolStripMenuItem Then Exit Sub
        is_Deleting = True

        ' Removes this block's Interf row, found by (tableau name, element name).
        Form1.DataSet41.Interf.FindById_TableauId_Element(objCAO.Name, Me.Name).Delete()

        objCAO.Hashtable_Objet_Form_P.Remove(Me.Name)

        ' Collects, keyed by Nom_Objet_Sortie, the input labels of other blocks that are linked to
        ' any output this block registered in Load. Links between this block's own slots are
        ' skipped.
        Dim Label_InterfaceT_P As New SortedList(Of String, Label)

        For Each Valeur As String In text_End_Outputs
            objCAO.Hashtable_Sorties_P.Remove(Me.Name & My.Resources.OutputIDGlue & Valeur)
            objCAO.DataSet51.Sorties.FindById_Sortie(Me.Name & My.Resources.OutputIDGlue & Valeur).Delete()
            For Each KeyValue As KeyValuePair(Of String, Tableau.structure_Liaisons) In objCAO.Hashtable_Liaisons_P
                If KeyValue.Value.Id_Sortie = Me.Name & My.Resources.OutputIDGlue & Valeur And KeyValue.Value.Nom_Form_Entree <> Me.Name Then
                    Dim InputLabel As Label = KeyValue.Value.La_Form_Entree.Controls(KeyValue.Value.Id_Entree & "_txt")
                    Label_InterfaceT_P.Add(KeyValue.Value.Nom_Objet_Sortie, InputLabel)
                End If
            Next
        Next

        For Each Valeur As String In text_Spare

            objCAO.Hashtable_Sorties_P.Remove(Me.Name & My.Resources.OutputIDGlue & Valeur)
            objCAO.DataSet51.Sorties.FindById_Sortie(Me.Name & My.Resources.OutputIDGlue & Valeur).Delete()

            For Each KeyValue As KeyValuePair(Of String, Tableau.structure_Liaisons) In objCAO.Hashtable_Liaisons_P
                If KeyValue.Value.Id_Sortie = Me.Name & My.Resources.OutputIDGlue & Valeur And KeyValue.Value.Nom_Form_Entree <> Me.Name Then
                    Dim InputLabel As Label = KeyValue.Value.La_Form_Entree.Controls(KeyValue.Value.Id_Entree & "_txt")
                    Label_InterfaceT_P.Add(KeyValue.Value.Nom_Objet_Sortie, InputLabel)
                End If
            Next
        Next

        For Each Valeur As String In text_End_Inputs

            objCAO.Hashtable_Sorties_P.Remove(Me.Name & My.Resources.OutputIDGlue & Valeur)
            objCAO.DataSet51.Sorties.FindById_Sortie(Me.Name & My.Resources.OutputIDGlue & Valeur).Delete()

            For Each KeyValue As KeyValuePair(Of String, Tableau.structure_Liaisons) In objCAO.Hashtable_Liaisons_P
                If KeyValue.Value.Id_Sortie = Me.Name & My.Resources.OutputIDGlue & Valeur And KeyValue.Value.Nom_Form_Entree <> Me.Name Then
                    Dim InputLabel As Label = KeyValue.Value.La_Form_Entree.Controls(KeyValue.Value.Id_Entree & "_txt")
                    Label_InterfaceT_P.Add(KeyValue.Value.Nom_Objet_Sortie, InputLabel)
                End If
            Next
        Next

        ' The labels are cleared only after all the scans, so nothing set off by these text
        ' changes runs while Hashtable_Liaisons_P is being enumerated.
        For Each KeyValue As KeyValuePair(Of String, Label) In Label_InterfaceT_P
            KeyValue.Value.Text = String.Empty
        Next

        ' For each linked analog output slot, the drawn wire is disposed before the link entry is
        ' removed.
        For Each Valeur As String In text_Analogs_Output
            If Me.Controls(Valeur & "_txt").Text <> String.Empty Then Effacer_Fil(Me.Name & My.Resources.OutputIDGlue & Valeur, Me.Controls(Valeur & "_txt").Text)
            objCAO.Hashtable_Liaisons_P.Remove(Me.Name & My.Resources.OutputIDGlue & Valeur)
        Next

        ' Commits the Interf deletion and writes the file once.
        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

        objCAO.Refresh()
        ' This call comes back into InterfaceT_Closing, where is_Deleting now makes it stop after
        ' the map window is released.
        Me.Close()

    End Sub
#End Region


#Region "troubleshooting"

    Private Sub Effacer_Fil(ByVal id_sortie As String, ByVal Valeur As String)

        ' Wires are keyed by output id & OutputIDGlue & linked value, and a missing key does
        ' nothing. All five line controls are disposed before the entry is removed.
        If objCAO.Objects_ALL_Lignes.IndexOfKey(id_sortie & My.Resources.OutputIDGlue & Valeur) > -1 Then
            objCAO.Objects_ALL_Lignes(id_sortie & My.Resources.OutputIDGlue & Valeur).Ligne_dep.Dispose()
            objCAO.Objects_ALL_Lignes(id_sortie & My.Resources.OutputIDGlue & Valeur).Ligne_fil_1.Dispose()
            objCAO.Objects_ALL_Lignes(id_sortie & My.Resources.OutputIDGlue & Valeur).Ligne_fil_2.Dispose()
            objCAO.Objects_ALL_Lignes(id_sortie & My.Resources.OutputIDGlue & Valeur).Ligne_fil_3.Dispose()
            objCAO.Objects_ALL_Lignes(id_sortie & My.Resources.OutputIDGlue & Valeur).Ligne_fil_com.Dispose()

            objCAO.Objects_ALL_Lignes.Remove(id_sortie & My.Resources.OutputIDGlue & Valeur)
        End If
    End Sub

#End Region
End Class
