' Declares, for this part of the partial InterfaceT form, a set of controls held as Friend
' WithEvents fields: a combo box, check boxes, labels and a line shape. Nothing here creates or
' places the controls, so each field stays Nothing until it is assigned. Because each field is
' WithEvents, any InterfaceT method with a Handles clause naming it is attached to whichever
' control the field currently refers to.
Option Strict On
Option Explicit On
Option Infer Off
Imports System.Math, System.IO, System.Globalization, System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports System.Security.Permissions
Imports System.Security.Principal
Imports Phidgets
Imports Phidgets.Events
Imports System.Text

Partial Public Class InterfaceT
    Inherits Form

    ''' <summary>
    ''' Assigning a different ComboBox here detaches Handles-bound handlers from the old control and
    ''' attaches them to the new one, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents bqk As ComboBox

    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these check boxes, not only
    ''' InterfaceT.
    ''' </summary>
    Friend WithEvents bql As CheckBox

    Friend WithEvents bqm As CheckBox

    Friend WithEvents bqn As CheckBox

    Friend WithEvents bqo As CheckBox

    Friend WithEvents bqp As CheckBox

    Friend WithEvents bqq As CheckBox

    Friend WithEvents bqr As Label

    Friend WithEvents bqs As Label

    Friend WithEvents bqt As Label

    Friend WithEvents bqu As Label

    Friend WithEvents bqv As Label

    Friend WithEvents bqw As Label

    Friend WithEvents bqx As Label

    Friend WithEvents bqy As Label

    Friend WithEvents bqz As CheckBox

    Friend WithEvents bra As CheckBox

    Friend WithEvents brb As CheckBox

    Friend WithEvents brc As CheckBox

    Friend WithEvents brd As CheckBox

    Friend WithEvents bre As CheckBox

    Friend WithEvents brf As CheckBox

    Friend WithEvents brg As CheckBox

    ''' <summary>
    ''' A LineShape is drawn only when it is in a ShapeContainer's Shapes collection, not when it is
    ''' added straight to a Controls collection.
    ''' </summary>
    Friend WithEvents brh As Microsoft.VisualBasic.PowerPacks.LineShape

    Friend WithEvents bri As Label

    Friend WithEvents brj As Label

    Friend WithEvents brk As Label

    Friend WithEvents brl As Label

    Friend WithEvents brm As Label

    Friend WithEvents brn As Label

    Friend WithEvents bro As Label

    Friend WithEvents brp As Label

    Friend WithEvents brq As Label

    Friend WithEvents brr As Label

    Friend WithEvents brs As Label

    Friend WithEvents brt As Label

    Friend WithEvents bru As CheckBox

    Friend WithEvents brv As CheckBox

    Friend WithEvents brw As CheckBox

    Friend WithEvents brx As CheckBox

    Friend WithEvents bry As CheckBox

    Friend WithEvents brz As CheckBox

    Friend WithEvents bsa As CheckBox

    Friend WithEvents bsb As CheckBox

    Friend WithEvents bsc As Label

    Friend WithEvents bsd As Label

    Friend WithEvents bse As Label

    Friend WithEvents bsf As Label

    Friend WithEvents bsg As Label

    Friend WithEvents bsh As Label

    Friend WithEvents bsi As Label

    Friend WithEvents bsj As Label

    Friend WithEvents bsk As Label

    Friend WithEvents bsl As Label

    Friend WithEvents bsm As Label

End Class
