' Declares the window's state: the designer controls, a Phidgets InterfaceKit, and parallel arrays
' that hold each channel's labels, flags, offsets and settings for analog inputs, logic inputs and
' logic outputs. The arrays of one kind use the same index for the same channel. Field
' initializers run inside New, after MyBase.New and before InitializeComponent. So the helper
' forms, the InterfaceKit, the message texts, the resource manager and the cultures already exist
' when the controls are built.
Option Explicit On
Imports Phidgets
Imports Phidgets.Events
Imports System.Data
Imports System
Imports System.Data.Odbc
Imports System.Globalization
Imports LicenseHandler
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Management
Imports System.ComponentModel

Partial Public Class Interface1
    Inherits System.Windows.Forms.Form

    '----------------------------------déclaration des variables------------------------------------------------------
    Dim IdUser As String = String.Empty
    ''' <summary>
    ''' InitializeComponent must run before any control field is used; until it does, the WithEvents
    ''' control fields are Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'on initialise les objects de la classe interface1
        Call InitializeComponent()
    End Sub

    ''' <summary>
    ''' The components container is released only on an explicit dispose (disposing True). The base
    ''' form is disposed in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents TxtStatut As System.Windows.Forms.Label
    Public WithEvents Aff_Num_serie As System.Windows.Forms.Label
    Friend WithEvents Dataset12 As Dataset1
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

#Region "VRE2"
    ''' <summary>
    ''' Text assembled from character codes once, when the window is constructed.
    ''' </summary>
    Dim Chemin_HKCU As String = Chr(79) & Chr(76) & Chr(69) & Chr(82) & Chr(69) & Chr(113) & Chr(99) & Chr(115) & Chr(68) & Chr(117) & Chr(107) & Chr(81) & Chr(87) & Chr(122) & Chr(111) & Chr(118) & Chr(98) & Chr(86) & Chr(72) & Chr(77) & Chr(92) & Chr(83) & Chr(82) & Chr(87) & Chr(73) & Chr(65) & Chr(84) & Chr(99) & Chr(69) & Chr(83) & Chr(108) & Chr(110) & Chr(110) & Chr(69) & Chr(72) & Chr(72) & Chr(82) & Chr(81) & Chr(119) & Chr(95) & Chr(115) & Chr(107) & Chr(105) & Chr(93) & Chr(80) & Chr(67) & Chr(82) & Chr(85) & Chr(116) & Chr(111) & Chr(109) & Chr(97) & Chr(116) & Chr(105) & Chr(111) & Chr(110)
    ''' <summary>
    ''' The network flag starts False and the password starts empty.
    ''' </summary>
    Dim la1018_reseau As Boolean = False
    Dim la1018_MdP As String = String.Empty
#End Region
#Region "Phidget 1018"

    'les adapteurs 1018
    Public WithEvents la1018 As New Phidgets.InterfaceKit


#End Region

    ''' <summary>
    ''' One instance of each helper form is created with this window and reused for its lifetime.
    ''' </summary>
    Dim Form20 As New Form2
    Dim Log_Form As New Form3

    '-----Fichier log------------------------
    Dim fichier_logE_en_cours As String = String.Empty
    ''' <summary>
    ''' Log files are numbered from 1; no log file is current or active at start.
    ''' </summary>
    Dim Num_fichier_log As Integer = 1
    Dim fichier_LogE_actif As Boolean = False
    '--------------------------------------------------

#Region "Entrées analogiques"

    ''' <summary>
    ''' In VB the bound is the last index, so (8) gives nine elements (0..8) and (10) gives eleven.
    ''' The label arrays here stop at 8, while the flag and setting arrays reach 10.
    ''' </summary>
    Friend T_EA(8) As Label
    Friend T_EA_valeur_B(8) As Label
    Friend T_EA_txt(10) As Label
    Friend T_EA_UA(8) As Label
    Dim T_EA_actif(10) As Boolean
    Dim T_EA_log(10) As Boolean

    ''' <summary>
    ''' Offset and sensitivity are Short, so each value per channel must fit in -32768..32767.
    ''' </summary>
    Friend T_EA_décalage(10) As Short
    Dim Sensibilité(10) As Short
    Dim T_EA_Type_capt(10) As Single
    Dim T_EA_d1(10) As Single
    Dim T_EA_d2(10) As Single
#End Region

#Region "Entrées logiques"
    Friend T_EL(8) As Label
    Friend T_EL_valeur_B(8) As Label
    Dim T_EL_txt(10) As Label
    Dim T_EL_actif(10) As Boolean
    Dim T_EL_log(10) As Boolean
    Friend T_EL_valeur_CPT(10) As Label
    Friend T_EL_NO(10) As String
    Friend T_EL_valeur_CAL(10) As Label

    ''' <summary>
    ''' Predivisor per logic-input channel, indexed like the other T_EL arrays.
    ''' </summary>
    Friend T_EL_predivise(10) As Short
    Dim T_EL_temp_CPT(10) As String

    Friend T_EL_Type_capt(10) As String
    Dim T_EL_d1(10) As Single
    Dim T_EL_d2(10) As Single
#End Region

#Region "Sorties Logique"
    ''' <summary>
    ''' Two parallel button arrays share the output indices 0..8, alongside the checkbox values in
    ''' T_SL_valeur_B.
    ''' </summary>
    Dim B_SL(8) As Button
    Friend T_SL(8) As Button
    Dim T_SL_txt(10) As Label
    Dim T_SL_cons(10) As Label
    Friend T_SL_valeur_B(8) As CheckBox
    Dim T_SL_actif(10) As Boolean
    Dim T_SL_log(10) As Boolean

    Friend T_SL_NO(10) As String
    Friend T_SL_valeur_CAL(10) As Label
    Friend T_SL_valeur_CAL_Boo(10) As CheckBox

    Dim T_SL_Type_capt(10) As String
    Dim T_SL_d1(10) As Single
    Dim T_SL_d2(10) As Single

    Dim Flag_Relais_manuel_Sorti As Boolean
#End Region

#Region "Gestion des fichiers config matériel"
    ''' <summary>
    ''' One configuration DataRow per index 0..10; each slot stays Nothing until it is assigned.
    ''' </summary>
    Dim leslignes_config(10) As DataRow


    ''' <summary>
    ''' Both modes are off unless set later.
    ''' </summary>
    Dim simulation As Boolean = False
    Dim serveur As Boolean = False


#End Region

#Region "MsgBox et messages"
    ''' <summary>
    ''' Message texts, read from the program's resources in the current language when the window
    ''' is built; an index without a text stays Nothing.
    ''' </summary>
    Friend msgboxL() As String = Form1.Textes_ressources("msgboxL", 93)
#End Region

#Region "Cultureinfo"
    ''' <summary>
    ''' The resource base name is assembled from character codes and looked up in the executing
    ''' assembly.
    ''' </summary>
    Dim bmz As New Resources.ResourceManager(Chr(83) & Chr(121) & Chr(115) & Chr(109) & Chr(66) & Chr(97) & Chr(116) & Chr(84) & Chr(111) & Chr(111) & Chr(108) & Chr(107) & Chr(105) & Chr(116) & Chr(46) & Chr(109) & Chr(111) & Chr(100) & Chr(117) & Chr(108) & Chr(101) & Chr(49) & Chr(46) & Chr(73) & Chr(110) & Chr(116) & Chr(101) & Chr(114) & Chr(102) & Chr(97) & Chr(99) & Chr(101) & Chr(49) & Chr(46) & Chr(114) & Chr(101) & Chr(115) & Chr(111) & Chr(117) & Chr(114) & Chr(99) & Chr(101) & Chr(115), System.Reflection.Assembly.GetExecutingAssembly)
    ''' <summary>
    ''' If a culture name is unknown, its constructor throws, and constructing the window fails.
    ''' </summary>
    Dim bna As New System.Globalization.CultureInfo(Chr(101) & Chr(110) & Chr(45) & Chr(85) & Chr(83))
    Dim bnb As New System.Globalization.CultureInfo(Chr(102) & Chr(114) & Chr(45) & Chr(70) & Chr(82))
    Dim bnc As New System.Globalization.CultureInfo(Chr(100) & Chr(101) & Chr(45) & Chr(68) & Chr(69))
#End Region

#Region "Tooltip"
    ''' <summary>
    ''' This tooltip is not added to the components container, so the Dispose above does not release
    ''' it.
    ''' </summary>
    Dim bnd As New System.Windows.Forms.ToolTip
#End Region

#Region "Automate"
    ''' <summary>
    ''' The automation flags start False and the open counter starts at 0.
    ''' </summary>
    Friend automate As Boolean = False
    Friend ouvert_par_automate As Boolean = False
    Friend nbre_ouverture_automate As Integer = 0

#End Region

End Class
