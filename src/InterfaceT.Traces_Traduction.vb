' Keeps a board's on-screen panel in step with its wiring drawing, its outputs and its language
' texts. BoutonA_Click re-binds a terminal: it copies the value into the matching combo box, saves
' the dataset to XML, drops the old wire drawing from objCAO.Objects_ALL_Lignes and asks objCAO to
' rebuild the link. tracefil first writes each terminal's screen position into its "_cosse" and
' "_cossetop" controls, then reads those texts back to reroute the wires attached to this form.
' Positions come from Me.Left and Me.Top, so they change only when tracefil runs again.
' SL_CheckedChanged drives board outputs through form_interface1 while the board is connected, and
' Traduction loads control texts from boutonTraduction.
Imports System.Drawing.Point
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Data.SqlTypes

Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

#Region "Declaration"

    Private BTA_N_Couleur As Color

    Private BTA_V_Couleur As Color

    Private GOX_Couleur As Color

    Private PDA_Couleur As Color

    ''' <summary>
    ''' Indexed by the third character of a sender ID. Each slot holds the sender ID applied last at
    ''' that position, and BoutonA_Click uses it as the key suffix of the wire to remove.
    ''' </summary>
    Private boutonA_Dispositif As String()

    ''' <summary>
    ''' Each name must have matching "_cosse" and "_cossetop" controls on this form.
    ''' </summary>
    Private BoutonA_IDLabel As String()

    Private boutonB_Dispositif As String()

    Private boutonC_Dispositif As String()

    Private boutonD_Dispositif As String()

    ''' <summary>
    ''' While True, BoutonA_Click ignores every click.
    ''' </summary>
    Private enChargement As Boolean

    Private Bta_Traduction As String

    Private Bouton0_Traduction As String

    Private Bouton1_Traduction As String

    Private BoutonA_Traduction As String

    Private Bouton_Traduction As String

    ''' <summary>
    ''' These are the texts that InterfaceT.vb names Tableau_Textes. Traduction fills every element
    ''' of that array, so its length sets how many "BoutonN" keys are read, starting at "Bouton0".
    ''' </summary>
    Private PDIA_Traduction As String()

    Private boutonTableau As Tableau

    ''' <summary>
    ''' Traduction reads this by control name plus "_Traduction" and by fixed keys, so it must be
    ''' assigned before Traduction is called.
    ''' </summary>
    Private boutonTraduction As System.Resources.ResourceManager

#End Region
#Region "Event"

    Private Sub BoutonA_Click(ByVal sender As Object, ByVal e As EventArgs) ''''' dispositif

        ' Clicks change wiring only while objCAO is in edit mode.
        If objCAO.mode_edition = False Then
            Exit Sub
        End If

        If enChargement = True Then

            Exit Sub

        End If

        ' The first three characters name the checkbox and its "_Select" and "_txt" controls.
        Dim _ID_Valeur_Controle As String = Mid(sender.ID.ToString, 1, 3)

        ' The text of the "_txt" control becomes the combo's selection, and the dataset is then
        ' committed and written to objCAO.Dataset_XmlPath so the saved file matches the screen.
        CType(Me.Controls(_ID_Valeur_Controle.ToString & "_Select"), ComboBox).SelectedValue = Me.Controls(_ID_Valeur_Controle.ToString & "_txt").Text

        Form1.DataSet41.AcceptChanges()

        Form1.DataSet41.WriteXml(objCAO.Dataset_XmlPath)

        ' An ID starting "SL5" gives "SL5" above and "5" here. The string is converted implicitly
        ' when it is used as an array index, so the third character must be a digit within the
        ' bounds of boutonA_Dispositif.
        Dim _Position_Bouton As String = Mid(sender.ID.ToString, 3, 1)

        Dim _Suppression_Carre As CheckBox = CType(Me.Controls(_ID_Valeur_Controle), CheckBox)

        ' Bindings are removed before Checked is set, so unchecking the box is not pushed into a
        ' bound data source.
        _Suppression_Carre.DataBindings.Clear()

        _Suppression_Carre.Checked = False

        Dim _Suppression_Liason As Tableau.structure_Liaisons = objCAO.Hashtable_Liaisons_P(Me.Name & "_" & _ID_Valeur_Controle)

        _Suppression_Liason.Id_Sortie = Me.Controls(_ID_Valeur_Controle & "_txt").Text

        ' The entry with its new Id_Sortie is stored back under the same form-and-control key that
        ' Chargement_Liaison is given below.
        objCAO.Hashtable_Liaisons_P(Me.Name & "_" & _ID_Valeur_Controle) = _Suppression_Liason

        ''''' *** La condition

        If objCAO.Objects_ALL_Lignes.IndexOfKey(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)) > -1 Then

            ' The key joins the form name, the control ID and the ID stored by the previous click
            ' at this position. All five line shapes are disposed before the entry is removed and
            ' the drawing refreshed.
            objCAO.Objects_ALL_Lignes(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)).Ligne_dep.Dispose()

            objCAO.Objects_ALL_Lignes(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)).Ligne_fil_1.Dispose()

            objCAO.Objects_ALL_Lignes(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)).Ligne_fil_2.Dispose()

            objCAO.Objects_ALL_Lignes(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)).Ligne_fil_3.Dispose()

            objCAO.Objects_ALL_Lignes(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton)).Ligne_fil_com.Dispose()

            objCAO.Objects_ALL_Lignes.Remove(Me.Name & "_" & _ID_Valeur_Controle.ToString & "_" & Me.boutonA_Dispositif(_Position_Bouton))

            objCAO.Refresh()

        End If

        ' Rebuilds the link from the updated entry in Hashtable_Liaisons_P.
        objCAO.Chargement_Liaison(Me.Name & "_" & _ID_Valeur_Controle)

        ' Stored last because the removal above needs the previous ID. The next click at this
        ' position removes the wire keyed with this one.
        Me.boutonA_Dispositif(_Position_Bouton) = sender.ID.ToString

    End Sub

    ''' <summary>
    ''' Keeps board output N in step with checkbox SLN, then colours that slot's "_txt" control.
    ''' </summary>
    Private Sub SL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SL0.CheckedChanged, SL1.CheckedChanged, SL2.CheckedChanged, SL3.CheckedChanged, SL4.CheckedChanged, SL5.CheckedChanged, SL6.CheckedChanged, SL7.CheckedChanged

        ' Outputs do nothing unless the board's window is connected.
        If Me.Interface_connectee.Checked = False Then

            Exit Sub

        End If

        ' SL_Action runs only when the slot's checkbox and the board output differ. For the slot
        ' "SL3" this compares with output 3 of the board and switches it.
        If sender.Checked = True And Not (form_interface1.la1018.outputs(Mid(sender.Name, 3))) Or sender.Checked = False And form_interface1.la1018.outputs(Mid(sender.Name, 3)) Then

            ' VB's And binds tighter than Or, so the test reads (checked and output off) or
            ' (unchecked and output on). Val turns the tail of the name into the output number
            ' that SL_Action takes.
            form_interface1.SL_Action(Val(Mid(sender.Name, 3)))

        End If

        If sender.Checked Then

            ' Couleur_Cosse1 marks an active slot and Couleur_Lib1 a free one. This runs only
            ' while the board is connected, because of the early exit above.
            Me.Controls(sender.Name.ToString & "_txt").BackColor = Couleur_Cosse1

        Else

            Me.Controls(sender.Name.ToString & "_txt").BackColor = Couleur_Lib1

        End If

    End Sub

    ''' <summary>
    ''' MouseDown and MouseUp both set the "_Label" control to Couleur_Cosse2 when the sender's
    ''' Check is set and to Couleur_Lib2 otherwise, so the label follows Check on press and on
    ''' release alike.
    ''' </summary>
    Private Sub BTA_N_MouseDown(ByVal sender As Object, ByVal e As EventArgs)

        If sender.Check Then

            Me.Controls(sender.ID.ToString & "_Label").BackColor = Couleur_Cosse2

        Else

            Me.Controls(sender.ID.ToString & "_Label").BackColor = Couleur_Lib2

        End If

    End Sub

    ''' <summary>
    ''' Same colouring as BTA_N_MouseDown.
    ''' </summary>
    Private Sub BTA_N_MouseUp(ByVal sender As Object, ByVal e As EventArgs)

        If sender.Check Then

            Me.Controls(sender.ID.ToString & "_Label").BackColor = Couleur_Cosse2

        Else

            Me.Controls(sender.ID.ToString & "_Label").BackColor = Couleur_Lib2

        End If

    End Sub

#End Region

#Region "Fonction"

    ''' <summary>
    ''' Terminal coordinates are stored as text in the "_cosse" control (x) and the "_cossetop"
    ''' control (y), then read back as integers to place the wires.
    ''' </summary>
    Public Sub tracefil()

        ' Each group restarts this counter at zero. It sets the 29-pixel horizontal pitch between
        ' neighbouring terminals.
        Dim _Compteur As Integer = 0

        For Each _Nom As String In text_Analogs_Output

            ' Analog outputs run left to right on the top row. The third one (counter 2) gets x =
            ' Left+15+58 = Left+73 and y = Top+Decalage_Y+2.
            Me.Controls(_Nom.ToString & "_cosse").Text = Me.Left + 15 + (_Compteur * 29)

            Me.Controls(_Nom.ToString & "_cossetop").Text = Me.Top + objCAO.Decalage_Y + 2

            _Compteur += 1

        Next

        _Compteur = 0

        For Each _Nom As String In text_End_Inputs

            Me.Controls(_Nom.ToString & "_cosse").Text = Me.Left + 15 + (_Compteur * 29)

            ' End inputs use the same x pitch on the bottom row, 97 pixels below the top row.
            Me.Controls(_Nom.ToString & "_cossetop").Text = Me.Top + objCAO.Decalage_Y + 99

            _Compteur += 1

        Next

        _Compteur = 0

        For Each _Nom As String In text_End_Outputs

            ' End outputs share the top row but are shifted 15 pixels right. The third sits at
            ' Left+88, between the analog outputs at Left+73 and Left+102.
            Me.Controls(_Nom.ToString & "_cosse").Text = Me.Left + 15 + (_Compteur * 29) + 15

            Me.Controls(_Nom.ToString & "_cossetop").Text = Me.Top + objCAO.Decalage_Y + 2

            _Compteur += 1

        Next

        _Compteur = 0

        For Each _Nom As String In text_Spare

            ' The first four spares sit on the left edge at Left+2 and the rest on the right at
            ' Left+235.
            If _Compteur < 4 Then

                Me.Controls(_Nom.ToString & "_cosse").Text = Me.Left + 2

            Else

                Me.Controls(_Nom.ToString & "_cosse").Text = Me.Left + 235

            End If

            If _Compteur < 4 Then

                ' Counter 2 gives y = Top+Decalage_Y+36+28 = Top+Decalage_Y+64, with a 14-pixel
                ' vertical pitch.
                Me.Controls(_Nom.ToString & "_cossetop").Text = Me.Top + (_Compteur * 14) + objCAO.Decalage_Y + 36

            Else

                ' The right column restarts at the top. Entry 5 gets (5-4)*14 = 14, so y =
                ' Top+Decalage_Y+50.
                Me.Controls(_Nom.ToString & "_cossetop").Text = Me.Top + ((_Compteur - 4) * 14) + objCAO.Decalage_Y + 36

            End If

            _Compteur += 1

        Next


        ' From here on, the positions just written are read back with CType, so every "_cosse" and
        ' "_cossetop" text must hold an integer.
        For Each _Nom As String In text_Analogs_Output

            ' Analog outputs are the start end of a wire. The lookup key joins the form name, the
            ' terminal name and the current text of its "_txt" control.
            If objCAO.Objects_ALL_Lignes.IndexOfKey(Me.Name & "_" & _Nom.ToString & "_" & Me.Controls(_Nom & "_txt").Text) > -1 Then

                Dim _Control_Liaison As Tableau.structure_shape_Ligne = objCAO.Objects_ALL_Lignes(Me.Name & "_" & _Nom.ToString & "_" & Me.Controls(_Nom & "_txt").Text)

                ' Ligne_dep is a short stub from the terminal, stepped by direction_cosse for the
                ' wire's Id_Couche.
                _Control_Liaison.Ligne_dep.StartPoint = New Point(CType(Me.Controls(_Nom.ToString & "_cosse").Text, Integer), CType(Me.Controls(_Nom.ToString & "_cossetop").Text, Integer))

                _Control_Liaison.Ligne_dep.EndPoint = New Point(CType(Me.Controls(_Nom.ToString & "_cosse").Text, Integer), CType(Me.Controls(_Nom.ToString & "_cossetop").Text, Integer)) + objCAO.direction_cosse(_Control_Liaison.Id_Couche)

                _Control_Liaison.Ligne_fil_1.StartPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint)

                ' fil_1 is computed before fil_3 because coordonnees_fil4 takes fil_1's end point.
                ' fil_2 is set last so it joins the ends of fil_1 and fil_3.
                _Control_Liaison.Ligne_fil_1.EndPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint) + objCAO.coordonnees_fil2(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_dep.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                _Control_Liaison.Ligne_fil_3.StartPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint)

                _Control_Liaison.Ligne_fil_3.EndPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint) + objCAO.coordonnees_fil4(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_fil_1.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                _Control_Liaison.Ligne_fil_2.StartPoint = New Point(_Control_Liaison.Ligne_fil_1.EndPoint)

                _Control_Liaison.Ligne_fil_2.EndPoint = New Point(_Control_Liaison.Ligne_fil_3.EndPoint)

            End If

        Next

        ' End inputs, end outputs and spares are the far end of a wire. Each wire of this form
        ' whose Id_Event names the terminal gets its Ligne_fil_com stub moved, stepped by
        ' direction_cosse for Id_Cosse, and the middle segments are recomputed in the same order
        ' as above.
        For Each _Nom As String In text_End_Inputs

            ' Every wire in objCAO is scanned for each terminal name, and only those whose
            ' Nom_cont equals this form's name are moved.
            For Each _Liaison As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In objCAO.Objects_ALL_Lignes

                If _Liaison.Value.Nom_cont = Me.Name Then

                    If _Liaison.Value.Id_Event = _Nom Then

                        Dim _Control_Liaison As Tableau.structure_shape_Ligne = _Liaison.Value

                        _Control_Liaison.Ligne_fil_com.StartPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), CType(Me.Controls(_Nom & "_cossetop").Text, Integer))

                        _Control_Liaison.Ligne_fil_com.EndPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), CType(Me.Controls(_Nom & "_cossetop").Text, Integer)) + objCAO.direction_cosse(_Control_Liaison.Id_Cosse)

                        _Control_Liaison.Ligne_fil_1.StartPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint)

                        _Control_Liaison.Ligne_fil_1.EndPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint) + objCAO.coordonnees_fil2(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_dep.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.StartPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.EndPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint) + objCAO.coordonnees_fil4(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_fil_1.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_2.StartPoint = New Point(_Control_Liaison.Ligne_fil_1.EndPoint)

                        _Control_Liaison.Ligne_fil_2.EndPoint = New Point(_Control_Liaison.Ligne_fil_3.EndPoint)

                    End If

                End If

            Next

        Next

        For Each _Nom As String In text_End_Outputs

            For Each _Liaison As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In objCAO.Objects_ALL_Lignes

                If _Liaison.Value.Nom_cont = Me.Name Then

                    If _Liaison.Value.Id_Event = _Nom Then

                        Dim _Control_Liaison As Tableau.structure_shape_Ligne = _Liaison.Value

                        ' Text + 0 converts the text to a number implicitly and gives the same y
                        ' as the CType used on the other lines.
                        _Control_Liaison.Ligne_fil_com.StartPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), Me.Controls(_Nom & "_cossetop").Text + 0)

                        _Control_Liaison.Ligne_fil_com.EndPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), CType(Me.Controls(_Nom & "_cossetop").Text, Integer)) + objCAO.direction_cosse(_Control_Liaison.Id_Cosse)

                        _Control_Liaison.Ligne_fil_1.StartPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint)

                        _Control_Liaison.Ligne_fil_1.EndPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint) + objCAO.coordonnees_fil2(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_dep.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.StartPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.EndPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint) + objCAO.coordonnees_fil4(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_fil_1.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_2.StartPoint = New Point(_Control_Liaison.Ligne_fil_1.EndPoint)

                        _Control_Liaison.Ligne_fil_2.EndPoint = New Point(_Control_Liaison.Ligne_fil_3.EndPoint)

                    End If

                End If

            Next

        Next

        ' Spares follow the same far-end routing as the end inputs and end outputs, using the
        ' positions from the left and right columns.
        For Each _Nom As String In text_Spare

            For Each _Liaison As KeyValuePair(Of String, Tableau.structure_shape_Ligne) In objCAO.Objects_ALL_Lignes

                If _Liaison.Value.Nom_cont = Me.Name Then

                    If _Liaison.Value.Id_Event = _Nom Then

                        Dim _Control_Liaison As Tableau.structure_shape_Ligne = _Liaison.Value

                        _Control_Liaison.Ligne_fil_com.StartPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), CType(Me.Controls(_Nom & "_cossetop").Text, Integer))

                        _Control_Liaison.Ligne_fil_com.EndPoint = New Point(CType(Me.Controls(_Nom & "_cosse").Text, Integer), CType(Me.Controls(_Nom & "_cossetop").Text, Integer)) + objCAO.direction_cosse(_Control_Liaison.Id_Cosse)

                        _Control_Liaison.Ligne_fil_1.StartPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint)

                        _Control_Liaison.Ligne_fil_1.EndPoint = New Point(_Control_Liaison.Ligne_dep.EndPoint) + objCAO.coordonnees_fil2(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_dep.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.StartPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_3.EndPoint = New Point(_Control_Liaison.Ligne_fil_com.EndPoint) + objCAO.coordonnees_fil4(_Control_Liaison.Id_Couche, _Control_Liaison.Id_Cosse, _Control_Liaison.Ligne_fil_1.EndPoint, _Control_Liaison.Ligne_fil_com.EndPoint)

                        _Control_Liaison.Ligne_fil_2.StartPoint = New Point(_Control_Liaison.Ligne_fil_1.EndPoint)

                        _Control_Liaison.Ligne_fil_2.EndPoint = New Point(_Control_Liaison.Ligne_fil_3.EndPoint)

                    End If

                End If

            Next

        Next

        ' One refresh after all wires of this form have been moved.
        objCAO.Refresh()

    End Sub

    ''' <summary>
    ''' Translates the form: first each control with a matching "_Traduction" key, then fixed
    ''' labels, the Tableau_Textes array and the eight numbered slots of each row.
    ''' </summary>
    Public Sub Traduction()

        Dim i As Integer

        For Each _Control As Control In Me.Controls

            ' GetString gives Nothing for a missing key, and VB's = treats Nothing as equal to
            ' String.Empty. A control with no key or an empty text keeps its current text.
            If Not boutonTraduction.GetString(_Control.Name & "_Traduction") = String.Empty Then

                _Control.Text = boutonTraduction.GetString(_Control.Name & "_Traduction")

            End If

        Next

        ' These fixed keys are applied after the per-control loop, so for the controls they name
        ' they take the place of any "_Traduction" text set above.
        Bta_Traduction = boutonTraduction.GetString("Bta")

        Me.num_serie_lib.Text = boutonTraduction.GetString("BtaAClose_Traduction")

        Me.Interface_connectee.Text = boutonTraduction.GetString("BoutonCheck1")

        Me.Nom_interface.Text = boutonTraduction.GetString("BoutonCheck2")

        i = 0

        For i = 0 To Tableau_Textes.Length - 1 Step 1

            Tableau_Textes(i) = boutonTraduction.GetString("Bouton" & i.ToString)

        Next

        ' Each prefix comes from its own key: BoutonA_Traduction from "BtaC_Traduction",
        ' Bouton1_Traduction from "BtaB_Traduction", Bouton0_Traduction from "BtaA_Traduction".
        BoutonA_Traduction = boutonTraduction.GetString("BtaC_Traduction")

        Bouton1_Traduction = boutonTraduction.GetString("BtaB_Traduction")

        Bouton0_Traduction = boutonTraduction.GetString("BtaA_Traduction")

        Bouton_Traduction = boutonTraduction.GetString("Btadition_Traduction")

        For i = 0 To 7

            ' With a prefix "P", slot 3 gets "P3:" on its label and "P3" on its checkbox. Controls
            ' looks keys up without regard to case, so "sl3_lib" resolves whatever case the
            ' control name uses.
            Me.Controls("sl" & i.ToString & "_lib").Text = BoutonA_Traduction & i.ToString & ":"

            Me.Controls("SL" & i.ToString).Text = BoutonA_Traduction & i.ToString

            ' The EA, EL and ET "_txt" controls get the BtaB, BtaA and Btadition prefixes with the
            ' slot number appended.
            Me.Controls("EA" & i.ToString & "_txt").Text = Bouton1_Traduction & i.ToString

            Me.Controls("EL" & i.ToString & "_txt").Text = Bouton0_Traduction & i.ToString

            Me.Controls("ET" & i.ToString & "_txt").Text = Bouton_Traduction & i.ToString

        Next

    End Sub

#End Region
End Class
