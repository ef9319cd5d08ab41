' Declares the InterfaceT form's designer controls and the per-instance fields the rest of the
' class works on. The controls are eight-member sets, one per index 0 to 7, for the SL, EL, ET and
' EA groups. The constructor builds the controls first. It then stores the names of the SL, EA, ET
' and EL controls in eight-entry arrays ordered by index, sets three prefix codes and takes a
' resource manager. VB runs the field initializers before the constructor body, including the j.ea
' lookups, the resource manager and the three CultureInfo objects, so they are all set before
' InitializeComponent runs.
Imports System.Reflection
Imports System.Globalization
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls, and assigning
    ''' a new control to one of these fields moves those handlers onto it.
    ''' </summary>
    Friend WithEvents Nom_interface As System.Windows.Forms.Label
    Friend WithEvents Num_Serie As System.Windows.Forms.Label
    Friend WithEvents Status_Inter As System.Windows.Forms.Label
    ''' <summary>
    ''' LineShapes can only be drawn inside a ShapeContainer, so this line and the ET*_cosse shapes
    ''' all depend on ShapeContainer1.
    ''' </summary>
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents num_serie_liste As System.Windows.Forms.ComboBox
    Friend WithEvents num_serie_lib As System.Windows.Forms.Label
    ''' <summary>
    ''' As a WinForms Timer, it raises Tick on the UI thread, so its handlers can touch these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Sequenceur As System.Windows.Forms.Timer
    ''' <summary>
    ''' The SL group uses four controls per index: a _lib label, a _set ComboBox, a checkbox and a
    ''' _txt label, for example sl0_lib, SL0_set, SL0 and SL0_txt.
    ''' </summary>
    Friend WithEvents sl0_lib As System.Windows.Forms.Label
    Friend WithEvents sl1_lib As System.Windows.Forms.Label
    Friend WithEvents SL0_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL1_set As System.Windows.Forms.ComboBox
    Friend WithEvents Interface_connectee As System.Windows.Forms.CheckBox
    Friend WithEvents Pos_Y As System.Windows.Forms.Label
    Friend WithEvents Pos_X As System.Windows.Forms.Label
    Friend WithEvents SL0 As System.Windows.Forms.CheckBox
    Friend WithEvents SL1 As System.Windows.Forms.CheckBox
    Friend WithEvents Nom_Interface1 As System.Windows.Forms.Label
    Friend WithEvents SL1_txt As System.Windows.Forms.Label
    Friend WithEvents SL2_txt As System.Windows.Forms.Label
    Friend WithEvents SL3_txt As System.Windows.Forms.Label
    Friend WithEvents SL4_txt As System.Windows.Forms.Label
    Friend WithEvents SL0_txt As System.Windows.Forms.Label
    Friend WithEvents SL7_txt As System.Windows.Forms.Label
    Friend WithEvents SL6_txt As System.Windows.Forms.Label
    Friend WithEvents SL5_txt As System.Windows.Forms.Label
    Friend WithEvents sl2_lib As System.Windows.Forms.Label
    Friend WithEvents sl3_lib As System.Windows.Forms.Label
    Friend WithEvents sl4_lib As System.Windows.Forms.Label
    Friend WithEvents sl5_lib As System.Windows.Forms.Label
    Friend WithEvents sl6_lib As System.Windows.Forms.Label
    Friend WithEvents sl7_lib As System.Windows.Forms.Label
    Friend WithEvents SL2_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL3_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL4_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL5_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL7_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL6_set As System.Windows.Forms.ComboBox
    Friend WithEvents SL2 As System.Windows.Forms.CheckBox
    Friend WithEvents SL3 As System.Windows.Forms.CheckBox
    Friend WithEvents SL4 As System.Windows.Forms.CheckBox
    Friend WithEvents SL5 As System.Windows.Forms.CheckBox
    Friend WithEvents SL6 As System.Windows.Forms.CheckBox
    Friend WithEvents SL7 As System.Windows.Forms.CheckBox
    Friend WithEvents EL5_txt As System.Windows.Forms.Label
    Friend WithEvents EL6_txt As System.Windows.Forms.Label
    Friend WithEvents EL7_txt As System.Windows.Forms.Label
    Friend WithEvents EL0_txt As System.Windows.Forms.Label
    Friend WithEvents EL4_txt As System.Windows.Forms.Label
    Friend WithEvents EL3_txt As System.Windows.Forms.Label
    Friend WithEvents EL2_txt As System.Windows.Forms.Label
    Friend WithEvents EL1_txt As System.Windows.Forms.Label
    Friend WithEvents EL7 As System.Windows.Forms.CheckBox
    Friend WithEvents EL6 As System.Windows.Forms.CheckBox
    Friend WithEvents EL5 As System.Windows.Forms.CheckBox
    Friend WithEvents EL4 As System.Windows.Forms.CheckBox
    Friend WithEvents EL3 As System.Windows.Forms.CheckBox
    Friend WithEvents EL2 As System.Windows.Forms.CheckBox
    Friend WithEvents EL1 As System.Windows.Forms.CheckBox
    Friend WithEvents EL0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' There are eight _cosse line shapes, one per ET index 0 to 7, and each sits beside the
    ''' matching ET checkbox and ET_txt label.
    ''' </summary>
    Friend WithEvents ET6_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET5_txt As System.Windows.Forms.Label
    Friend WithEvents ET6_txt As System.Windows.Forms.Label
    Friend WithEvents ET7_txt As System.Windows.Forms.Label
    Friend WithEvents ET0_txt As System.Windows.Forms.Label
    Friend WithEvents ET4_txt As System.Windows.Forms.Label
    Friend WithEvents ET3_txt As System.Windows.Forms.Label
    Friend WithEvents ET2_txt As System.Windows.Forms.Label
    Friend WithEvents ET1_txt As System.Windows.Forms.Label
    Friend WithEvents EA0_txt As System.Windows.Forms.Label
    Friend WithEvents EA1_txt As System.Windows.Forms.Label
    Friend WithEvents EA2_txt As System.Windows.Forms.Label
    Friend WithEvents EA3_txt As System.Windows.Forms.Label
    Friend WithEvents ET7 As System.Windows.Forms.CheckBox
    Friend WithEvents ET6 As System.Windows.Forms.CheckBox
    Friend WithEvents ET5 As System.Windows.Forms.CheckBox
    Friend WithEvents ET4 As System.Windows.Forms.CheckBox
    Friend WithEvents ET3 As System.Windows.Forms.CheckBox
    Friend WithEvents ET2 As System.Windows.Forms.CheckBox
    Friend WithEvents ET1 As System.Windows.Forms.CheckBox
    Friend WithEvents ET0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike the SL, EL and ET groups, the EA controls are labels rather than checkboxes.
    ''' </summary>
    Friend WithEvents EA0 As System.Windows.Forms.Label
    Friend WithEvents EA1 As System.Windows.Forms.Label
    Friend WithEvents EA2 As System.Windows.Forms.Label
    Friend WithEvents EA3 As System.Windows.Forms.Label
    Friend WithEvents EA4 As System.Windows.Forms.Label
    Friend WithEvents EA5 As System.Windows.Forms.Label
    Friend WithEvents EA6 As System.Windows.Forms.Label
    Friend WithEvents EA7 As System.Windows.Forms.Label
    Friend WithEvents EA7_txt As System.Windows.Forms.Label
    Friend WithEvents EA6_txt As System.Windows.Forms.Label
    Friend WithEvents EA5_txt As System.Windows.Forms.Label
    Friend WithEvents EA4_txt As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Nom_Objet As System.Windows.Forms.Label
    Friend WithEvents ET5_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET7_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET0_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET1_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET3_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET4_cosse As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ET2_cosse As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' InitializeComponent must run before the array setup, because the SLn, EAn, ETn and ELn
    ''' fields are Nothing until it creates them, and reading .Name earlier would throw
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        ' Cet appel de procédure est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez du code d'initialisation après l'appel InitializeComponent().
        ' Les bornes portent les noms des contrôles du pavé : emplacements SL et sorties ET en haut,
        ' entrées analogiques EA en bas, entrées logiques EL sur les côtés.
        text_Analogs_Output = New String() {SL0.Name, SL1.Name, SL2.Name, SL3.Name, SL4.Name, SL5.Name, SL6.Name, SL7.Name}
        ' Each array position matches a control suffix, so text_End_Inputs(3) holds EA3.Name. The
        ' entries are copies of the name strings, and renaming a control later does not update
        ' them.
        text_End_Inputs = New String() {EA0.Name, EA1.Name, EA2.Name, EA3.Name, EA4.Name, EA5.Name, EA6.Name, EA7.Name}
        text_End_Outputs = New String() {ET0.Name, ET1.Name, ET2.Name, ET3.Name, ET4.Name, ET5.Name, ET6.Name, ET7.Name}
        text_Spare = New String() {EL0.Name, EL1.Name, EL2.Name, EL3.Name, EL4.Name, EL5.Name, EL6.Name, EL7.Name}
        ' New String(7) {} gives eight entries, indexes 0 to 7, all Nothing until other code fills
        ' them.
        text_Analogs_Input = New String(7) {}
        Type_Objet = My.Resources.ObjectPointIDCore
        ' These prefixes are the same letters that begin the EA, ET and EL control field names.
        id_Inputs = "EA"
        id_Outputs = "ET"
        id_Spare = "EL"
        ' Les libellés viennent des ressources du programme.
        boutonTraduction = My.Resources.ResourceManager
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the designer
        ' container throws.
        Try
            ' The components container is disposed only on an explicit Dispose call, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '----------------------------------------centrer forme-------------------------------------------------

    Private Position_Souris As Point

    '----------------------------------------centrer forme-------------------------------------------------

    Private Position_Forme As Point


    ''' <summary>
    ''' There are two size pairs: the P pair is public and 98 pixels high, and the private G pair is
    ''' 375 pixels high.
    ''' </summary>
    Public Taille_X_P As Integer = 234
    Public Taille_Y_P As Integer = 98

    Private Taille_X_G As Integer = 233
    Private Taille_Y_G As Integer = 375

    ''' <summary>
    ''' Holds Nothing until code outside this constructor assigns it.
    ''' </summary>
    Public form_interface1 As Interface1

    '--------------------------------------couleurs----------------------------------
    Private Couleur_Cosse1 As Color = Color.GreenYellow ' cosse
    ''' <summary>
    ''' Both colour pairs start with the same values, green-yellow for the cosse shapes and thistle
    ''' for the lib labels, so changing one pair does not change the other.
    ''' </summary>
    Private Couleur_Lib1 As Color = Color.Thistle     ' lib
    Private Couleur_Cosse2 As Color = Color.GreenYellow ' cosse
    Private Couleur_Lib2 As Color = Color.Thistle ' lib

    Private Num_Sorties(8) As String ' n° des sorties SL tres utiles 
    Public E_Active(8) As Boolean ' état 0 ent analogique activée


    ' 0 a 3 pour USB 1000 et 1018
    Private Liste1_1018() As String = New String(7) {j.ea(2002654850), j.ea(2002654868), j.ea(2002654894), j.ea(2002654880), j.ea(2002654906), j.ea(2002654796), j.ea(2002654790), j.ea(2002654808)}
    ''' <summary>
    ''' Each list has eight entries, built when the form instance is created from fixed keys passed
    ''' to j.ea.
    ''' </summary>
    Private Liste2_1018() As String = New String(7) {j.ea(2002667799), j.ea(2002667805), j.ea(2002667787), j.ea(2002667889), j.ea(2002667903), j.ea(2002667877), j.ea(2002667839), j.ea(2002667859)}

    'pour usb 1001
    Private Liste1_1001() As String = New String(7) {j.ea(2002668755), j.ea(2002668761), j.ea(2002668743), j.ea(2002668749), j.ea(2002669371), j.ea(2002669345), j.ea(2002669477), j.ea(2002669359)}
    ''' <summary>
    ''' This pair of lists is kept separate from the 1018 pair and has the same eight-entry shape.
    ''' </summary>
    Private Liste2_1001() As String = New String(7) {j.ea(2002668107), j.ea(2002668125), j.ea(2002668119), j.ea(2002668137), j.ea(2002668131), j.ea(2002668149), j.ea(2002668047), j.ea(2002668033)}

    ''' <summary>
    ''' Mise_a_jour_en_cours, Deplie, Deplacement_en_cours and Fenetre_lancee all start False for each new instance.
    ''' </summary>
    Private Mise_a_jour_en_cours As Boolean = False
    Private Deplie As Boolean = False

    ''' <summary>
    ''' Has nine slots, indexes 0 to 8, all Nothing until BindingSource objects are assigned.
    ''' </summary>
    Private Sources_Liaison(8) As BindingSource

    Private Deplacement_en_cours As Boolean = False

    ''' <summary>
    ''' Like the other Texte fields, this value is computed once per form instance when the fields
    ''' are initialized.
    ''' </summary>
    Private Texte_A As String = j.ea(2002670087)
    Private Texte_B As String = j.ea(2002662033)

    Private Texte_C As String = j.ea(2002678286)
    Private Texte_D As String = j.ea(2002653890)
    Private Texte_E As String = j.ea(2002660863)
    ''' <summary>
    ''' Friend access lets other code in the assembly set this text, and it starts as an empty
    ''' string.
    ''' </summary>
    Friend Texte_F As String = String.Empty

    ''' <summary>
    ''' Holds eleven entries, indexes 0 to 10, while the control groups run from 0 to 7.
    ''' </summary>
    Private Tableau_Textes(10) As String
    ''' <summary>
    ''' Each form gets its own Tableau, so two open forms do not share this data.
    ''' </summary>
    Private Tableau_Donnees As New Tableau
    Private Fenetre_lancee As Boolean = False
    ''' <summary>
    ''' This manager is bound to the executing assembly and is separate from
    ''' My.Resources.ResourceManager, which the constructor stores in boutonTraduction. A missing
    ''' resource does not fail here but only when a lookup is made.
    ''' </summary>
    Private Gestionnaire_Ressources As New ResourceManager(j.ea(2002669572), Assembly.GetExecutingAssembly)
    ''' <summary>
    ''' A Dim at class level declares a Private field. The CultureInfo constructor throws
    ''' CultureNotFoundException for an unknown name, which would make creating the form fail.
    ''' </summary>
    Dim Culture_A As New System.Globalization.CultureInfo(j.ea(2002658045))
    Dim Culture_B As New System.Globalization.CultureInfo(j.ea(2002658033))
    Dim Culture_C As New System.Globalization.CultureInfo(j.ea(2002657925))

End Class
