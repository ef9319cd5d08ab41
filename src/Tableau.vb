''' <summary>
''' Tableau de bord : fenêtre MDI où se placent les pavés des interfaces (InterfaceT) et les boutons
''' de sortie (Bouton), reliés par des fils. La disposition et les liaisons sont les tables Interf et
''' Bouton du DataSet4 de la fenêtre principale, enregistrées dans un fichier XML à côté du programme;
''' les sorties que les objets déclarent en se chargeant sont la table Sorties d'un DataSet5.
''' </summary>
Public Class Tableau

#Region "Déclaration"

    ''' <summary>
    ''' Une sortie déclarée par un objet du tableau : son nom d'événement, son identifiant (nom de
    ''' l'objet, "_", événement), la fenêtre qui la porte et le type de la donnée.
    ''' </summary>
    Friend Class structure_Sorties
        Friend Id_Event As String
        Friend Id_Sortie As String
        Friend Type_Objet As String
        Friend La_Form_Sortie As Form
        Friend Type_Sortie As String
        Friend Type_data As String
    End Class

    ''' <summary>
    ''' Une liaison : l'emplacement Id_Entree du pavé Nom_Form_Entree reçoit la sortie Id_Sortie.
    ''' Nom_Objet_Sortie est la clé de la liaison (pavé, "_", emplacement).
    ''' </summary>
    Friend Class structure_Liaisons
        Friend Id_Sortie As String
        Friend Nom_Form_Entree As String
        Friend Id_Entree As String
        Friend Nom_Objet_Sortie As String
        Friend La_Form_Entree As Form
    End Class

    ''' <summary>
    ''' Le fil d'une liaison, en cinq segments : Ligne_dep part de l'emplacement (côté Id_Couche),
    ''' Ligne_fil_com part de la sortie (côté Id_Cosse), Ligne_fil_1, Ligne_fil_2 et Ligne_fil_3 les
    ''' joignent. Sa clé est Id_Form, Id_Ligne, Nom_cont et Id_Event joints par "_".
    ''' </summary>
    Friend Class structure_shape_Ligne
        Friend Id_Form As String
        Friend Id_Ligne As String
        Friend Nom_cont As String
        Friend Id_Event As String
        Friend Id_Cosse As String
        Friend Id_Couche As String
        Friend Ligne_dep As Microsoft.VisualBasic.PowerPacks.LineShape
        Friend Ligne_fil_1 As Microsoft.VisualBasic.PowerPacks.LineShape
        Friend Ligne_fil_2 As Microsoft.VisualBasic.PowerPacks.LineShape
        Friend Ligne_fil_3 As Microsoft.VisualBasic.PowerPacks.LineShape
        Friend Ligne_fil_com As Microsoft.VisualBasic.PowerPacks.LineShape
    End Class

    ''' <summary>
    ''' Les fils sont tracés sur le fond du tableau, dans les mêmes coordonnées que les objets : le
    ''' décalage vertical entre les deux est nul.
    ''' </summary>
    Friend Decalage_Y As Integer = 0
    ''' <summary>
    ''' Distance en pixels sous laquelle un objet déplacé se colle au bord.
    ''' </summary>
    Friend Valeur_magnetique As Integer = 10
    ''' <summary>
    ''' Faux pendant le chargement des objets : leurs déplacements et changements ne sont alors ni
    ''' enregistrés ni suivis.
    ''' </summary>
    Friend mode_edition As Boolean = False
    Friend Dataset_XmlPath As String = String.Empty
    Friend Case_A_Cocher_Agrandissement_form As Boolean = False
    Friend increm_agrandissement As Single = 0
    Friend DataSet51 As New DataSet5
    Friend Hashtable_Sorties_P As New SortedList(Of String, structure_Sorties)
    Friend Hashtable_Objet_Form_P As New SortedList(Of String, InterfaceT)
    Friend Objects_Bouton As New SortedList(Of String, Bouton)
    Friend Hashtable_Liaisons_P As New SortedList(Of String, structure_Liaisons)
    Friend Objects_ALL_Lignes As New SortedList(Of String, structure_shape_Ligne)

    Private Const Longueur_Cosse As Integer = 10
    Private WithEvents Fond As MdiClient

#End Region

#Region "Form"

    ''' <summary>
    ''' Lit la disposition enregistrée, ou crée celle par défaut, puis place les pavés et les boutons
    ''' et trace leurs fils.
    ''' </summary>
    Private Sub Tableau_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each controle As Control In Controls
            If TypeOf controle Is MdiClient Then Fond = controle
        Next
        Dataset_XmlPath = IO.Path.Combine(Form1.Chemin_Config, "Acquisition_Tableau.xml")
        Form1.DataSet41.Clear()
        If IO.File.Exists(Dataset_XmlPath) Then
            Form1.DataSet41.ReadXml(Dataset_XmlPath)
        Else
            Init_par_defaut()
        End If

        mode_edition = False
        For Each ligne As DataSet4.InterfRow In Form1.DataSet41.Interf.Select("Id_Tableau = '" & Name & "'")
            chargement_Interface(ligne.Id_Element)
        Next
        For Each ligne As DataSet4.BoutonRow In Form1.DataSet41.Bouton.Select("Id_Tableau = '" & Name & "'")
            chargement_Bouton(ligne.Id_Element)
        Next
        ' Les fils se tracent une fois toutes les sorties déclarées.
        For Each pave As InterfaceT In Hashtable_Objet_Form_P.Values
            For i As Integer = 0 To 7
                chargement_Liaison(pave.Name & My.Resources.OutputIDGlue & "SL" & i.ToString)
            Next
        Next
        mode_edition = True
    End Sub

    ''' <summary>
    ''' Disposition de départ, quand le fichier n'existe pas encore : un pavé d'interface et un
    ''' bouton, enregistrés aussitôt.
    ''' </summary>
    Private Sub Init_par_defaut()
        Form1.DataSet41.Interf.AddInterfRow(Name, My.Resources.ObjectPointIDCore & "1", "1", "", "", "20", "60", "", "", "", "", "", "", "", "")
        Form1.DataSet41.Bouton.AddBoutonRow(Name, "Bouton1", "1", "Marche", "120", "10", "False", "500")
        Form1.DataSet41.AcceptChanges()
        Form1.DataSet41.WriteXml(Dataset_XmlPath)
    End Sub

    Private Sub Fond_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Fond.Paint
        ' Le conteneur des fils est caché : il dessine ses lignes sur le fond, sous les objets.
        InvokePaint(ShapeContainer1, e)
    End Sub

#End Region

#Region "Chargement"

    ''' <summary>
    ''' Ouvre le pavé d'interface enregistré sous ce nom, s'il y en a un. Sa position, sa carte et
    ''' ses emplacements suivent sa ligne de la table Interf.
    ''' </summary>
    Friend Sub chargement_Interface(ByVal nom As String)
        Dim ligne As DataSet4.InterfRow = Form1.DataSet41.Interf.FindById_TableauId_Element(Name, nom)
        If ligne Is Nothing Then Exit Sub

        Dim pave As New InterfaceT
        pave.Name = nom
        pave.Obj = ligne("num_ordre").ToString
        pave.MdiParent = Me
        Dim source As New BindingSource(Form1.DataSet41, Form1.DataSet41.Interf.TableName)
        source.Filter = "Id_Tableau = '" & Name & "' AND Id_Element = '" & nom & "'"
        pave.Pos_X.DataBindings.Add("Text", source, "Pos_X", True, DataSourceUpdateMode.OnPropertyChanged)
        pave.Pos_Y.DataBindings.Add("Text", source, "Pos_Y", True, DataSourceUpdateMode.OnPropertyChanged)
        pave.num_serie_liste.DataBindings.Add("Text", source, "num_serie", True, DataSourceUpdateMode.OnPropertyChanged)
        For i As Integer = 0 To 7
            pave.Controls("SL" & i.ToString & "_txt").DataBindings.Add("Text", source, "SL" & i.ToString, True, DataSourceUpdateMode.OnPropertyChanged)
        Next
        Hashtable_Objet_Form_P.Add(nom, pave)
        pave.Show()
        ' Le pavé ne connaît son tableau qu'une fois chargé : il n'est placé qu'ensuite.
        pave.Left = CInt(Val(ligne("Pos_X").ToString))
        pave.Top = CInt(Val(ligne("Pos_Y").ToString))
    End Sub

    ''' <summary>
    ''' Ouvre le bouton enregistré sous ce nom. Sa position, son texte et son impulsion suivent sa
    ''' ligne de la table Bouton.
    ''' </summary>
    Friend Sub chargement_Bouton(ByVal nom As String)
        Dim ligne As DataSet4.BoutonRow = Form1.DataSet41.Bouton.FindById_TableauId_Element(Name, nom)
        If ligne Is Nothing Then Exit Sub

        Dim bouton As New Bouton
        bouton.Name = nom
        bouton.chaine = ligne("num_ordre").ToString
        bouton.MdiParent = Me
        bouton.Left = CInt(Val(ligne("Pos_X").ToString))
        bouton.Top = CInt(Val(ligne("Pos_Y").ToString))
        Dim source As New BindingSource(Form1.DataSet41, Form1.DataSet41.Bouton.TableName)
        source.Filter = "Id_Tableau = '" & Name & "' AND Id_Element = '" & nom & "'"
        bouton.Pos_X.DataBindings.Add("Text", source, "Pos_X", True, DataSourceUpdateMode.OnPropertyChanged)
        bouton.Pos_Y.DataBindings.Add("Text", source, "Pos_Y", True, DataSourceUpdateMode.OnPropertyChanged)
        bouton.Button1.DataBindings.Add("Text", source, "Bouton_Lib", True, DataSourceUpdateMode.OnPropertyChanged)
        bouton.Impulsion.DataBindings.Add("Checked", source, "Impulsion", True, DataSourceUpdateMode.OnPropertyChanged)
        bouton.Duree_Impulsion.DataBindings.Add("Text", source, "Duree_Impulsion", True, DataSourceUpdateMode.OnPropertyChanged)
        bouton.Duree_Impulsion_set.DataBindings.Add("Value", source, "Duree_Impulsion", True, DataSourceUpdateMode.Never)
        Objects_Bouton.Add(nom, bouton)
        bouton.Show()
    End Sub

    ''' <summary>
    ''' Retrace la liaison d'un emplacement (pavé, "_", emplacement) : l'ancien fil est effacé; si
    ''' l'emplacement nomme une sortie déclarée, la liaison est notée, son fil tracé, et la case de
    ''' l'emplacement suit l'état de la sortie.
    ''' </summary>
    Friend Sub chargement_Liaison(ByVal cle As String)
        Dim separation As Integer = cle.LastIndexOf(My.Resources.OutputIDGlue)
        Dim pave As InterfaceT = Hashtable_Objet_Form_P(cle.Substring(0, separation))
        Dim emplacement As String = cle.Substring(separation + My.Resources.OutputIDGlue.Length)

        If Hashtable_Liaisons_P.ContainsKey(cle) Then
            Dim ancien As String = cle & My.Resources.OutputIDGlue & Hashtable_Liaisons_P(cle).Id_Sortie
            If Objects_ALL_Lignes.ContainsKey(ancien) Then
                With Objects_ALL_Lignes(ancien)
                    .Ligne_dep.Dispose()
                    .Ligne_fil_1.Dispose()
                    .Ligne_fil_2.Dispose()
                    .Ligne_fil_3.Dispose()
                    .Ligne_fil_com.Dispose()
                End With
                Objects_ALL_Lignes.Remove(ancien)
            End If
            Hashtable_Liaisons_P.Remove(cle)
        End If
        pave.Controls(emplacement).DataBindings.Clear()

        Dim id_sortie As String = pave.Controls(emplacement & "_txt").Text
        If Not Hashtable_Sorties_P.ContainsKey(id_sortie) Then
            Refresh()
            Exit Sub
        End If
        Dim sortie As structure_Sorties = Hashtable_Sorties_P(id_sortie)

        Dim liaison As New structure_Liaisons
        liaison.Id_Sortie = id_sortie
        liaison.Nom_Form_Entree = pave.Name
        liaison.Id_Entree = emplacement
        liaison.Nom_Objet_Sortie = cle
        liaison.La_Form_Entree = pave
        Hashtable_Liaisons_P.Add(cle, liaison)

        ' L'emplacement est en haut du pavé; les sorties sont tirées vers le bas.
        Dim fil As New structure_shape_Ligne
        fil.Id_Form = pave.Name
        fil.Id_Ligne = emplacement
        fil.Nom_cont = sortie.La_Form_Sortie.Name
        fil.Id_Event = sortie.Id_Event
        fil.Id_Couche = "Haut"
        fil.Id_Cosse = "Bas"
        fil.Ligne_dep = New Microsoft.VisualBasic.PowerPacks.LineShape(ShapeContainer1)
        fil.Ligne_fil_1 = New Microsoft.VisualBasic.PowerPacks.LineShape(ShapeContainer1)
        fil.Ligne_fil_2 = New Microsoft.VisualBasic.PowerPacks.LineShape(ShapeContainer1)
        fil.Ligne_fil_3 = New Microsoft.VisualBasic.PowerPacks.LineShape(ShapeContainer1)
        fil.Ligne_fil_com = New Microsoft.VisualBasic.PowerPacks.LineShape(ShapeContainer1)
        For Each trait As Microsoft.VisualBasic.PowerPacks.LineShape In New Microsoft.VisualBasic.PowerPacks.LineShape() {fil.Ligne_dep, fil.Ligne_fil_1, fil.Ligne_fil_2, fil.Ligne_fil_3, fil.Ligne_fil_com}
            trait.BorderWidth = 2
        Next
        Objects_ALL_Lignes.Add(cle & My.Resources.OutputIDGlue & id_sortie, fil)

        pave.Controls(emplacement).DataBindings.Add("Checked", sortie.La_Form_Sortie.Controls(sortie.Id_Event), "Checked", True, DataSourceUpdateMode.Never)

        ' Chaque bout se place depuis sa fenêtre : l'emplacement d'abord, puis la sortie, qui
        ' achève le tracé.
        pave.tracefil()
        Dim fenetre_sortie As Object = sortie.La_Form_Sortie
        fenetre_sortie.tracefil()
    End Sub

#End Region

#Region "Fils"

    ''' <summary>
    ''' Décalage du premier segment d'un fil, qui sort de la borne vers le haut ou vers le bas.
    ''' </summary>
    Friend Function direction_cosse(ByVal direction As String) As Size
        If direction = "Haut" Then Return New Size(0, -Longueur_Cosse)
        Return New Size(0, Longueur_Cosse)
    End Function

    ''' <summary>
    ''' Second segment, depuis le bout du segment de l'emplacement : il va jusqu'à mi-hauteur entre
    ''' les deux bouts.
    ''' </summary>
    Friend Function coordonnees_fil2(ByVal direction_emplacement As String, ByVal direction_sortie As String, ByVal debut As Point, ByVal fin As Point) As Size
        Return New Size(0, (fin.Y - debut.Y) \ 2)
    End Function

    ''' <summary>
    ''' Quatrième segment, depuis le bout du segment de la sortie : il rejoint la hauteur où finit le
    ''' second, et le troisième les joint à l'horizontale.
    ''' </summary>
    Friend Function coordonnees_fil4(ByVal direction_emplacement As String, ByVal direction_sortie As String, ByVal milieu As Point, ByVal fin As Point) As Size
        Return New Size(0, milieu.Y - fin.Y)
    End Function

#End Region

End Class
