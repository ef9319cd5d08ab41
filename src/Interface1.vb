Imports System
Imports System.Diagnostics.CodeAnalysis
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports Phidgets
Imports System.Globalization
Imports Microsoft.Win32

Partial Public Class Interface1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Declares the fields of a Windows Forms window: labels, buttons, check boxes, menu items, two
    ''' timers, data views, a file dialog, a Phidgets Manager and formatting helpers. Nearly every
    ''' field is Friend WithEvents. As a result, event procedures with Handles clauses bind to
    ''' whatever object the field holds at that moment, and code anywhere in the assembly can reach
    ''' them. Several members come in sets of eight numbered 0 to 7, so code that works by index
    ''' must keep those sets aligned. No field is initialised here, so each one is Nothing until
    ''' setup code assigns it.
    ''' </summary>
    Private texteInterne As String
    ''' <summary>
    ''' Typed as the interface only. When it holds a System.ComponentModel.Container, disposing it
    ''' disposes each component added to it, so a Timer or ToolTip is released with the form only if
    ''' it was added here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nom As System.Windows.Forms.Label
    ''' <summary>
    ''' EA0 is the first of eight labels, EA0 to EA7. The trailing digit matches the one on the
    ''' EA_txt, EL_txt, SL_txt and ET labels and on the SL buttons. Code that updates one position
    ''' by number therefore has to touch the member with the same digit in each set.
    ''' </summary>
    Friend WithEvents EA0 As System.Windows.Forms.Label
    Friend WithEvents EA1 As System.Windows.Forms.Label
    Friend WithEvents EA2 As System.Windows.Forms.Label
    Friend WithEvents EA3 As System.Windows.Forms.Label
    Friend WithEvents EA4 As System.Windows.Forms.Label
    Friend WithEvents EA5 As System.Windows.Forms.Label
    Friend WithEvents EA6 As System.Windows.Forms.Label
    Friend WithEvents EA7 As System.Windows.Forms.Label
    Friend WithEvents test5 As System.Windows.Forms.Button
    Friend WithEvents Dataset11 As Acquisition.Dataset1
    ''' <summary>
    ''' The field has the same name as its type. Inside this class the bare name Dataset1 means the
    ''' field, so the type has to be written in full as Acquisition.Dataset1. Dataset11 is a second,
    ''' separate instance of the same type.
    ''' </summary>
    Friend WithEvents Dataset1 As Acquisition.Dataset1
    ''' <summary>
    ''' A DataView exposes a filtered, sorted view of one DataTable without copying its rows.
    ''' Changing RowFilter or Sort re-evaluates which rows it shows, and edits made through it are
    ''' written to the underlying table.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents Logo As System.Windows.Forms.Button
    Friend WithEvents EA2_txt As System.Windows.Forms.Label
    Friend WithEvents EA3_txt As System.Windows.Forms.Label
    Friend WithEvents EA4_txt As System.Windows.Forms.Label
    Friend WithEvents EA5_txt As System.Windows.Forms.Label
    Friend WithEvents EA6_txt As System.Windows.Forms.Label
    Friend WithEvents EA1_txt As System.Windows.Forms.Label
    Friend WithEvents EA0_txt As System.Windows.Forms.Label
    Friend WithEvents EA7_txt As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop, so its handler
    ''' may set label text directly. A slow handler freezes the window, and missed ticks are not
    ''' queued to run later.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Dataset31 As Acquisition.Dataset3
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged fires when code sets SelectedIndex as well as when the user picks an
    ''' item. SelectedItem is Nothing while nothing is selected.
    ''' </summary>
    Friend WithEvents Config_Carte As System.Windows.Forms.ComboBox
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Config_bouton As System.Windows.Forms.Button
    Friend WithEvents L_EA As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents New_Configuration As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents EL7_txt As System.Windows.Forms.Label
    Friend WithEvents EL0_txt As System.Windows.Forms.Label
    Friend WithEvents EL1_txt As System.Windows.Forms.Label
    Friend WithEvents EL6_txt As System.Windows.Forms.Label
    Friend WithEvents EL5_txt As System.Windows.Forms.Label
    Friend WithEvents EL4_txt As System.Windows.Forms.Label
    Friend WithEvents EL3_txt As System.Windows.Forms.Label
    Friend WithEvents EL2_txt As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridView column shows nothing until it is added to a grid's Columns collection. Its
    ''' DataPropertyName links it to a field of the bound data source.
    ''' </summary>
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ET6 As System.Windows.Forms.Label
    Friend WithEvents SL7_txt As System.Windows.Forms.Label
    Friend WithEvents SL0_txt As System.Windows.Forms.Label
    Friend WithEvents SL1_txt As System.Windows.Forms.Label
    Friend WithEvents SL6_txt As System.Windows.Forms.Label
    Friend WithEvents SL5_txt As System.Windows.Forms.Label
    Friend WithEvents SL4_txt As System.Windows.Forms.Label
    Friend WithEvents SL3_txt As System.Windows.Forms.Label
    Friend WithEvents SL2_txt As System.Windows.Forms.Label
    Friend WithEvents ET7 As System.Windows.Forms.Label
    Friend WithEvents ET5 As System.Windows.Forms.Label
    Friend WithEvents ET4 As System.Windows.Forms.Label
    Friend WithEvents ET3 As System.Windows.Forms.Label
    Friend WithEvents ET2 As System.Windows.Forms.Label
    Friend WithEvents ET1 As System.Windows.Forms.Label
    Friend WithEvents ET0 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms a file. Read FileName only in
    ''' that case, because cancelling leaves whatever value the property held before.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The SL buttons are declared out of numeric order (SL7 comes before SL5), so declaration
    ''' order cannot stand in for index order.
    ''' </summary>
    Friend WithEvents SL0 As System.Windows.Forms.Button
    Friend WithEvents SL1 As System.Windows.Forms.Button
    Friend WithEvents SL2 As System.Windows.Forms.Button
    Friend WithEvents SL3 As System.Windows.Forms.Button
    Friend WithEvents SL4 As System.Windows.Forms.Button
    Friend WithEvents SL7 As System.Windows.Forms.Button
    Friend WithEvents SL5 As System.Windows.Forms.Button
    Friend WithEvents SL6 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Timer3 runs separately from Timer1, but both tick on the same UI thread. Their handlers
    ''' therefore never run at the same time, unless one of them pumps messages while it runs.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents statutserveur As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged exactly as a click does. A handler that acts
    ''' on the new state will also run when code only copies a state into the box.
    ''' </summary>
    Friend WithEvents testsortie1 As System.Windows.Forms.CheckBox
    Friend WithEvents testsortie2 As System.Windows.Forms.CheckBox
    Friend WithEvents test61 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.CheckBox
    Friend WithEvents E2 As System.Windows.Forms.CheckBox
    Friend WithEvents E3 As System.Windows.Forms.CheckBox
    Friend WithEvents E4 As System.Windows.Forms.CheckBox
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoirLeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DémarrerLenregistementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Attcnx As System.Windows.Forms.Label
    Friend WithEvents test6 As System.Windows.Forms.Button
    Friend WithEvents test7 As System.Windows.Forms.Button
    Friend WithEvents test4 As System.Windows.Forms.Button
    Friend WithEvents test3 As System.Windows.Forms.Button
    Friend WithEvents test2 As System.Windows.Forms.Button
    Friend WithEvents PuissanceCalc As System.Windows.Forms.Label
    Friend WithEvents CréerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModiferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents au_top As System.Windows.Forms.Button
    ''' <summary>
    ''' Like the other check boxes, its CheckedChanged event fires for changes made in code as well
    ''' as for user clicks.
    ''' </summary>
    Friend WithEvents Ratiometric As System.Windows.Forms.CheckBox
    Friend WithEvents UA7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Same WithEvents rule as la1018: Handles procedures follow whatever Manager is currently
    ''' stored here, so replacing the object rewires the attach and detach handling too.
    ''' </summary>
    Friend WithEvents PhidgetManager As Manager

    ''' <summary>
    ''' An exception stored in this field keeps its message and stack trace after the Catch block
    ''' ends, until the field is overwritten.
    ''' </summary>
    Friend WithEvents erreur_Phidgets As PhidgetException


    ''' <summary>
    ''' This field is Public, so code outside the assembly can also read or replace it. It holds
    ''' Nothing until something assigns it.
    ''' </summary>
    Public Config_selectionnee As String
    ''' <summary>
    ''' Private and a Short, so it wraps at 32767 only if overflow checks are off. Otherwise it
    ''' raises OverflowException when it passes that limit.
    ''' </summary>
    Private compteurInterne As Short

    ''' <summary>
    ''' GetString looks a key up for the given culture, or the current UI culture if none is given.
    ''' It falls back through parent cultures to the neutral resources and returns Nothing when no
    ''' resource has that name.
    ''' </summary>
    Private gestionnaireRessources As System.Resources.ResourceManager

    ''' <summary>
    ''' Passing Nothing as a format provider makes ToString and Parse use the current culture. Until
    ''' these fields are assigned, number and date text follows the machine settings: 3.5 prints as
    ''' "3,5" under a culture that uses a decimal comma, and parsing "3.5" there gives a different
    ''' value.
    ''' </summary>
    Private culture1 As System.Globalization.CultureInfo

    Private culture2 As System.Globalization.CultureInfo

    Private culture3 As System.Globalization.CultureInfo

    ''' <summary>
    ''' One ToolTip can serve many controls. SetToolTip stores one text per control, and calling it
    ''' again for the same control replaces that text.
    ''' </summary>
    Private infoBulle As System.Windows.Forms.ToolTip

End Class
