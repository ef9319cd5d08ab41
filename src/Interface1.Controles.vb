' Declares the partial Interface1 form's labels, a data view, two grid text columns and a button
' as WithEvents fields, so any Handles clause in the class attaches to a control's events once a
' control is assigned to the field.
Imports System.IO.Ports
Imports Phidgets
Imports Phidgets.Events
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data
Partial Public Class Interface1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each field stays Nothing until a control is assigned, and reassigning a WithEvents field
    ''' moves its Handles bindings to the new object.
    ''' </summary>
    Friend WithEvents EL8 As System.Windows.Forms.Label
    Friend WithEvents EL9 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel4 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel5 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel6 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel7 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel8 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel9 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel10 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel11 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel12 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel13 As System.Windows.Forms.Label
    ''' <summary>
    ''' These labels and the Quitter button are Public, so code outside the assembly can reach them,
    ''' while the Friend fields stay within it.
    ''' </summary>
    Public WithEvents EL7 As System.Windows.Forms.Label
    Public WithEvents EL5 As System.Windows.Forms.Label
    Public WithEvents EL4 As System.Windows.Forms.Label
    Public WithEvents EL3 As System.Windows.Forms.Label
    Public WithEvents EL2 As System.Windows.Forms.Label
    Public WithEvents EL1 As System.Windows.Forms.Label
    Public WithEvents EL0 As System.Windows.Forms.Label
    Public WithEvents EL6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because it is WithEvents, the DataView's events, such as ListChanged, can also be bound with
    ''' Handles.
    ''' </summary>
    Friend WithEvents DataView As System.Data.DataView
    Friend WithEvents tempaff7 As System.Windows.Forms.Label
    Friend WithEvents tempaff6 As System.Windows.Forms.Label
    Friend WithEvents tempaff8 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Quitter As System.Windows.Forms.Button
End Class
