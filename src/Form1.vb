' Holds the main form's controls, data sets, timers and menu items, along with state the rest of
' the partial class shares: file and folder paths, parameter strings, the LesFenetres and
' LesAutomates lists, and culture and resource objects. The constructor sets the thread cultures
' and then builds the controls, and Dispose releases the component container before the base form
' cleans up. Every field initializer runs before the constructor body, so objects created here
' already exist when the cultures are set.
Imports System.Resources
Imports System.Globalization
Imports System.Threading
Imports System.Management
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports Phidgets
Imports Phidgets.Events


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer-created components; Dispose frees it, and it may be Nothing if no
    ''' component was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets methods elsewhere in the partial class handle their events
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents Dataset11 As Dataset1
    Friend WithEvents Dataset1 As Dataset1
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Logo As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Dataset31 As Acquisition.Dataset3
    Public WithEvents DV_Config_Titre As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quitter As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ConnexionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Point_Interrogation_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Versionl As System.Windows.Forms.Label
    Friend WithEvents FenêtresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LocaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RéseauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimuléeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Chaine_Saisie As String = String.Empty
    Private Chaine_Config As String = ""
    Friend Parametre_A As String = ""
    Friend Parametre_B As String = ""
    Friend Parametre_C As String = ""
    Friend Parametre_D As String = ""
    ''' <summary>
    ''' Built from the major, minor and build parts of the assembly version, once for each form
    ''' instance.
    ''' </summary>
    Private Version_Appli As String = My.Application.Info.Version.Major.ToString() & "" & My.Application.Info.Version.Minor.ToString() & "" & My.Application.Info.Version.Build.ToString()
    Private Deja_Charge As Boolean = False
    Friend Fichier_Courant As String = String.Empty
    Friend Repertoire_Courant As String = String.Empty
    Private Texte_Log As String = String.Empty
    Private Texte_Info As String = String.Empty
    ''' <summary>
    ''' Taken from Now when the form instance is created, before the constructor body runs, so it
    ''' marks the form's creation time rather than a later step.
    ''' </summary>
    Private Heure_Depart As Long = DateToDBLong(Now)
    ''' <summary>
    ''' SortedList keeps its entries ordered by key, and Add throws if the key is already present.
    ''' </summary>
    Friend WithEvents LesFenetres As SortedList = New SortedList()
    Friend WithEvents LesAutomates As SortedList = New SortedList()
    Private Table_Config As DataTable
    Friend Date_Debut As DateTime
    Private Table_Donnees As DataTable = New DataTable()
    Friend Chemin_Appli As String = Application.StartupPath
    ''' <summary>
    ''' Form2, Form4 and the splash screen are built here as field initializers, so they are created
    ''' before the thread cultures are changed in New.
    ''' </summary>
    Private Fenetre2 As Form2 = New Form2()
    Private Fenetre4 As Form4 = New Form4()
    Private Nom_Fichier As String = String.Empty
    Private Numero As Short = 1
    Private En_Cours As Boolean = False
    Friend Chemin_Config As String = Chemin_Appli & ""
    Friend Parametre_E As String
    Friend Parametre_F As String
    Friend Parametre_G As String
    Friend Parametre_H As String
    Friend Parametre_I As String
    Friend Parametre_J As String
    Friend Parametre_K As String
    Friend Modifie As Boolean = False
    Private Ressources As ResourceManager = New ResourceManager("", System.Reflection.Assembly.GetExecutingAssembly())
    Private Culture_1 As CultureInfo = New CultureInfo("")
    Private Culture_2 As CultureInfo = New CultureInfo("")
    Private Culture_3 As CultureInfo = New CultureInfo("")
    Private Info_Bulle As ToolTip = New ToolTip()
    ''' <summary>
    ''' A VB array bound of 40 gives 41 slots, indexed 0 to 40.
    ''' </summary>
    Private Textes(40) As String
    Friend Chemin_Log As String = Chemin_Appli & ""
    Friend Parametre_L As String
    Friend Parametre_M As String = ""
    Friend Parametre_N As String = ""
    Friend Chemin_Aide As String = Chemin_Appli & ""
    Private Ecran_Demarrage As SplashScreen1 = New SplashScreen1()
    ''' <summary>
    ''' Position starts at 0 and Echelle at 1, and Premier_Passage is True until other code in the
    ''' class changes it.
    ''' </summary>
    Friend Position As Single = 0.0F
    Friend Echelle As Single = 1.0F
    Friend Premier_Passage As Boolean = True

    Public Sub New()
        ' The cultures are set before InitializeComponent, so any culture-dependent formatting or
        ' resource lookup done while building the controls uses these cultures.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("")
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the container only when called through Dispose (disposing True), not during
    ''' finalization, and then lets the base form release its own resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
