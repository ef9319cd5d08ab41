' Declares the controls of a temperature panel as WithEvents fields on the InterfaceT form: paired
' main1 and main2 sets of boxes, checkboxes and labels, plus pM items and a context menu. The
' fields hold no logic themselves. Handlers with Handles clauses that name them are attached
' whenever a control is assigned to the field.
Imports System.Timers
Imports System.Math
Imports Phidget21
Imports System.ComponentModel

Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' WithEvents means that assigning a new control to any of these fields moves the
    ''' Handles-declared handlers from the old control to the new one, so a control replaced at run
    ''' time keeps its handlers.
    ''' </summary>
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents pMSetTempLabel As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents contextMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents removeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents propertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents overviewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents main1TempBox As System.Windows.Forms.ComboBox
    Friend WithEvents main1TempAction As System.Windows.Forms.Label
    ''' <summary>
    ''' The full name picks the Windows Forms Timer over System.Timers.Timer, which is imported
    ''' above. Its Tick event is raised on the UI thread, so a handler can update these labels
    ''' without Invoke.
    ''' </summary>
    Friend WithEvents main1TempTimer As System.Windows.Forms.Timer
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents pMThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents main1TempStep As System.Windows.Forms.ComboBox
    Friend WithEvents main2TempStep As System.Windows.Forms.ComboBox
    Friend WithEvents main1TempSet As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents pMThresholdElapsedLabel As System.Windows.Forms.Label
    Friend WithEvents main1TempInc As System.Windows.Forms.CheckBox
    Friend WithEvents main2TempInc As System.Windows.Forms.CheckBox
    Friend WithEvents main2TempAction As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cap, Bleach, Acq and Blank controls are Labels, not Buttons, so they take no keyboard
    ''' focus, and any button-like response depends on handlers for their mouse events.
    ''' </summary>
    Friend WithEvents main1CapButton As System.Windows.Forms.Label
    Friend WithEvents main2CapButton As System.Windows.Forms.Label
    Friend WithEvents main1BleachButton As System.Windows.Forms.Label
    Friend WithEvents main2BleachButton As System.Windows.Forms.Label
    Friend WithEvents main1AcqButton As System.Windows.Forms.Label
    Friend WithEvents main2AcqButton As System.Windows.Forms.Label
    Friend WithEvents main1BlankButton As System.Windows.Forms.Label
    Friend WithEvents main2BlankButton As System.Windows.Forms.Label
    Friend WithEvents main1TempFinal As System.Windows.Forms.Label
    Friend WithEvents main2TempFinal As System.Windows.Forms.Label
    Friend WithEvents main1TempTime As System.Windows.Forms.Label
    Friend WithEvents main2TempTime As System.Windows.Forms.Label
    Friend WithEvents main1ElapsedTime As System.Windows.Forms.Label
    Friend WithEvents main2ElapsedTime As System.Windows.Forms.Label
    Friend WithEvents main2TempBox As System.Windows.Forms.ComboBox
    Friend WithEvents main1ProtocolBox As System.Windows.Forms.ComboBox
    Friend WithEvents main2ProtocolBox As System.Windows.Forms.ComboBox
    Friend WithEvents main1ChannelBox As System.Windows.Forms.ComboBox
    Friend WithEvents main2ChannelBox As System.Windows.Forms.ComboBox
    Friend WithEvents pMTempBox As System.Windows.Forms.ComboBox

#End Region

End Class
