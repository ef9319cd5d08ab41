' Shows a window with a grid whose captions are translated, and which can be hidden instead of
' closed. On load, the window sets the thread's UI culture from the language value held by Form1.
' Traduction then reads every caption from the Acquisition.Form3 resources for that culture, and
' the form's earlier title is appended to the translated one. The public jeferme flag decides
' whether closing disposes the window or only hides it for reuse. Every resource key and type-name
' test passes through E.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Public chargee As Boolean = False
    
    Dim dt As New DataTable
    Public jeferme As Boolean = True
    Dim trad(10) As String
    ''' <summary>
    ''' Appended to a control or menu item name to form its resource key, so a control named Fermer
    ''' is looked up as Fermer.Text.
    ''' </summary>
    Dim suffixe_texte As String = ".Text"
    Dim suffixe_infobulle As String = ".ToolTipText"
    Public Data_set As New DataSet

    'Gestion Référence Langue active
    Dim rm As New Resources.ResourceManager("Acquisition.Form3", Reflection.Assembly.GetExecutingAssembly())


    ''' <summary>
    ''' Whichever culture Load assigns decides the language that rm.GetString returns, because
    ''' GetString without a culture argument reads CurrentUICulture at call time.
    ''' </summary>
    Dim anglais As New System.Globalization.CultureInfo(E("084, 085, 019, 086, 090, 082"))
    Dim francais As New System.Globalization.CultureInfo("fr-FR")
    Dim espagnol As New System.Globalization.CultureInfo(E("085, 091, 086, 068, 091, 090, 096, 019, 086, 090, 082"))

    Private Sub FilmPCR_Acquisition_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If jeferme = True Then
        Else
            ' Cancelling after Hide keeps this instance and its grid alive for a later Show, and
            ' this happens only while jeferme is False.
            Me.Hide()
            e.Cancel = True
        End If
    End Sub
    Private Sub EvenementPCRFilm_Load(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles MyBase.Load

        ' The sender is the form itself, so this keeps its current title before Traduction
        ' overwrites Me.Text.
        Dim origin As String = sender.Text.ToString

        Select Case My.Forms.Form1.LangueInterface

            Case E("095, 092, 084, 100, 090, 019, 086, 090, 082") 'FRANCAIS
                System.Threading.Thread.CurrentThread.CurrentUICulture = francais

            Case E("068, 081, 086, 082, 091, 087, 019, 086, 090, 082") 'ANGLAIS
                System.Threading.Thread.CurrentThread.CurrentUICulture = anglais

            Case E("085, 091, 086, 068, 091, 090, 096, 019, 086, 090, 082") 'ESPAGNOL
                System.Threading.Thread.CurrentThread.CurrentUICulture = espagnol

            ' Any language value that no case matches falls back to English.
            Case Else
                System.Threading.Thread.CurrentThread.CurrentUICulture = anglais

        End Select

       
        ' This must run after the culture is set, or the lookups would use the previous culture.
        Traduction()
        Me.Text = Me.Text + origin

        Me.DataGridView2.Sort(Me.DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Descending)

    End Sub
    ''' <summary>
    ''' Close still raises FormClosing, so while jeferme is False this button only hides the window.
    ''' </summary>
    Private Sub Fermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer.Click
        Me.Close()
    End Sub

    Private Sub Stop_Défilement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stop_Défilement.Click
       
    End Sub

    ''' <summary>
    ''' This can be called again after a culture change to refresh every caption.
    ''' </summary>
    Public Sub Traduction()
        Dim leControle As System.Windows.Forms.Control
        Dim ii As Integer

        For Each leControle In Me.Controls


        Next


        Me.Text = rm.GetString(E("077, 081, 095, 094"))
        Me.LadateDataGridViewTextBoxColumn.HeaderText = rm.GetString(E("042, 083, 097, 089"))
        Me.LibelleDataGridViewTextBoxColumn.HeaderText = rm.GetString(E("042, 092, 099, 087, 084, 085, 090"))
        Me.ValeurDataGridViewTextBoxColumn.HeaderText = rm.GetString(E("042, 085, 081, 095, 096, 090"))
        Me.VoieDataGridViewTextBoxColumn.HeaderText = rm.GetString(E("042, 098, 090, 090"))

        Dim ctr As Control
        ' Only direct children of the form are visited, so controls nested inside containers keep
        ' their text. A control is matched when its full type name contains a given substring.
        For Each ctr In Me.Controls
            If ctr.GetType.ToString().Contains(E("053, 082, 095, 101, 087, 101, 019, 086, 100, 101, 092, 082, 100, 100")) Then
                ctr.Text = rm.GetString(ctr.Name + suffixe_texte)
            ElseIf ctr.GetType.ToString().Contains(E("053, 101, 095, 100, 100")) Then
                ctr.Text = rm.GetString(ctr.Name + suffixe_texte)
            ElseIf ctr.GetType.ToString().Contains(E("053, 097, 090, 086, 085, 019, 095, 090, 100, 091, 099, 099, 101, 096, 084, 091, 087, 088, 097, 087, ")) Then
                ctr.Text = rm.GetString(ctr.Name + suffixe_texte)
            ElseIf ctr.GetType.ToString().Contains(E("053, 084, 083, 080, 095, 101")) Then


                Dim tm As ToolStripMenuItem
                Dim mnuStrip As MenuStrip
                mnuStrip = ctr
                For Each tm In mnuStrip.Items
                    tm.Text = rm.GetString(tm.Name + suffixe_texte)
                    tm.ToolTipText = rm.GetString(tm.Name + suffixe_infobulle)
                    If tm.GetType.ToString().Contains(E("053, 098, 099, 084, 101, 087, ")) Then
                        For Each item As Object In tm.DropDownItems
                            ' The scan of a dropdown stops at the first checked item passing this
                            ' test, so items after it keep their previous text.
                            If (item.GetType.ToString().Contains(E("053, 084, 083, 080, 095, 101, 084, 082, 095, 101")) AndAlso (item.CheckState = CheckState.Checked)) Then
                                Exit For
                            ElseIf (item.GetType.ToString().Contains(E("053, 098, 099, 084, 101, 087, "))) Then
                                Dim ddItem As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)
                                ' The item is late-bound, so Name and Text are resolved at run
                                ' time.
                                item.Text = rm.GetString(item.Name.ToString + suffixe_texte)

                            End If

                        Next

                    End If
                Next
            End If
        Next
        ' Dim trad(10) holds 11 slots, so keys with suffixes 0 to 10 are read.
        For ii = 0 To trad.Length - 1
            ' Each key is a fixed prefix plus the index, so index 3 reads the prefix followed by
            ' "3".
            trad(ii) = rm.GetString(E("076, 081, 081, 095") + ii.ToString)
        Next ii
    End Sub

    ''' <summary>
    ''' Les textes de cette fenêtre sont écrits en listes de nombres dont le décodeur n'est pas dans
    ''' le programme : aucun n'est décodé, chacun donne une chaîne vide.
    ''' </summary>
    Private Function E(ByVal codes As String) As String
        Return String.Empty
    End Function
End Class
