' Stand-in for the Phidget21 .NET board library, a device library that cannot be had here.
' It holds only the members that Acquisition calls. Its boards are simulated from the text file
' named by the environment variable PHIDGET_BOARDS, one board a line, fields separated by ';':
'   serial;name;address;port;password;s0,s1,...,s7;i0,i1,...,i7
' (eight sensor values, eight input states 0 or 1). Lines starting with # are comments.
' The file is read again every second: on an open board a changed value raises its event.
Imports System.Collections.Generic
Imports System.IO
Imports Phidgets.Events

Namespace Phidgets

    Public Class PhidgetException
        Inherits Exception

        Public ReadOnly Code As Integer
        Public ReadOnly Description As String
        Public ReadOnly Type As String

        Public Sub New(ByVal code As Integer, ByVal description As String)
            MyBase.New(description)
            Me.Code = code
            Me.Description = description
            Me.Type = "PhidgetException"
        End Sub
    End Class

    ''' <summary>A board line of the PHIDGET_BOARDS file.</summary>
    Friend Class Carte_Simulee
        Public Serie As Integer
        Public Nom As String
        Public Adresse As String
        Public Port As Integer
        Public MdP As String
        Public Capteurs(7) As Integer
        Public Entrees(7) As Boolean

        Friend Shared Function Lire() As List(Of Carte_Simulee)
            Dim cartes As New List(Of Carte_Simulee)
            Dim chemin As String = Environment.GetEnvironmentVariable("PHIDGET_BOARDS")
            If String.IsNullOrEmpty(chemin) OrElse Not File.Exists(chemin) Then Return cartes
            For Each ligne As String In File.ReadAllLines(chemin)
                ligne = ligne.Trim()
                If ligne = "" OrElse ligne.StartsWith("#") Then Continue For
                Dim champs() As String = ligne.Split(";"c)
                If champs.Length < 7 Then Continue For
                Dim c As New Carte_Simulee
                c.Serie = CInt(champs(0))
                c.Nom = champs(1)
                c.Adresse = champs(2)
                Integer.TryParse(champs(3), c.Port)
                c.MdP = champs(4)
                Dim valeurs() As String = champs(5).Split(","c)
                Dim etats() As String = champs(6).Split(","c)
                For i As Integer = 0 To 7
                    If i < valeurs.Length Then Integer.TryParse(valeurs(i), c.Capteurs(i))
                    If i < etats.Length Then c.Entrees(i) = (etats(i).Trim() = "1")
                Next
                cartes.Add(c)
            Next
            Return cartes
        End Function
    End Class

    Public Class Phidget
        Public Event Attach As AttachEventHandler
        Public Event Detach As DetachEventHandler
        Public Event [Error] As Events.ErrorEventHandler
        Public Event ServerConnect As ServerConnectEventHandler
        Public Event ServerDisconnect As ServerDisconnectEventHandler

        ''' <summary>Serials of the boards that are open, in this process.</summary>
        Private Shared Ouvertes As New List(Of Integer)

        Private _attached As Boolean
        Private _serie As Integer
        Private _nom As String = String.Empty
        Private _reseau As Boolean
        Private WithEvents Relecture As System.Windows.Forms.Timer

        ''' <summary>
        ''' Fixed text here; the library reports the version of the library that is installed.
        ''' </summary>
        Public Shared ReadOnly Property LibraryVersion As String
            Get
                Return "Phidget21 stand-in 2.1 (simulated boards from PHIDGET_BOARDS)"
            End Get
        End Property

        Public ReadOnly Property Attached As Boolean
            Get
                Return _attached
            End Get
        End Property

        ''' <summary>
        ''' Gives 0, and Name an empty text, while no board is attached; the library throws a
        ''' PhidgetException for these when the device is not attached.
        ''' </summary>
        Public ReadOnly Property SerialNumber As Integer
            Get
                Return _serie
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return _nom
            End Get
        End Property

        ''' <summary>
        ''' Attaches at once from the board file and raises Attach before open returns, whereas the
        ''' Phidget21 library's open returns at once and attaches the board later, raising its
        ''' events on its own thread.
        ''' </summary>
        Public Sub open()
            Dim cartes As List(Of Carte_Simulee) = Carte_Simulee.Lire()
            If cartes.Count > 0 Then Attacher(cartes(0))
        End Sub

        ''' <summary>
        ''' A serial not in the file leaves the object unattached for good, because the re-read
        ''' timer only starts on attach; the library instead keeps waiting and attaches that board
        ''' whenever it appears.
        ''' </summary>
        Public Sub open(ByVal serial As Integer)
            For Each c As Carte_Simulee In Carte_Simulee.Lire()
                If c.Serie = serial Then
                    Attacher(c)
                    Return
                End If
            Next
        End Sub

        Public Sub open(ByVal address As String, ByVal port As Integer, ByVal password As String)
            open(-1, address, port, password)
        End Sub

        Public Sub open(ByVal serial As Integer, ByVal address As String, ByVal port As Integer, ByVal password As String)
            For Each c As Carte_Simulee In Carte_Simulee.Lire()
                If c.Adresse = address AndAlso c.Port = port AndAlso (serial <= 0 OrElse c.Serie = serial) Then
                    If c.MdP <> password Then
                        Signaler(32770, "Bad password")
                    Else
                        _reseau = True
                        Attacher(c)
                    End If
                    Return
                End If
            Next
            Signaler(8, "Network error: no board at " & address & ":" & port)
        End Sub

        Public Sub close()
            Dim etait_attachee As Boolean = _attached
            If Relecture IsNot Nothing Then Relecture.Stop()
            SyncLock Ouvertes
                If _attached Then Ouvertes.Remove(_serie)
            End SyncLock
            _attached = False
            If etait_attachee Then RaiseEvent Detach(Me, New DetachEventArgs(Me))
            If _reseau Then
                _reseau = False
                RaiseEvent ServerDisconnect(Me, New ServerDisconnectEventArgs(Me))
            End If
        End Sub

        Private Sub Signaler(ByVal code As Integer, ByVal description As String)
            RaiseEvent [Error](Me, New Events.ErrorEventArgs(New PhidgetException(code, description)))
        End Sub

        Private Sub Attacher(ByVal c As Carte_Simulee)
            SyncLock Ouvertes
                If Ouvertes.Contains(c.Serie) Then Throw New PhidgetException(12, "Duplicate: the board " & c.Serie & " is already open")
                Ouvertes.Add(c.Serie)
            End SyncLock
            _serie = c.Serie
            _nom = c.Nom
            _attached = True
            If _reseau Then RaiseEvent ServerConnect(Me, New ServerConnectEventArgs(Me))
            RaiseEvent Attach(Me, New AttachEventArgs(Me))
            Appliquer(c, True)
            Relecture = New System.Windows.Forms.Timer()
            Relecture.Interval = 1000
            Relecture.Start()
        End Sub

        ''' <summary>
        ''' Timer ticks run on the creating thread's message loop, so the change events arrive on
        ''' the UI thread here, unlike the library, which raises them on its own thread.
        ''' </summary>
        Private Sub Relecture_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relecture.Tick
            If Not _attached Then Return
            For Each c As Carte_Simulee In Carte_Simulee.Lire()
                If c.Serie = _serie Then
                    Appliquer(c, False)
                    Return
                End If
            Next
        End Sub

        ''' <summary>Takes the board's values; raises the change events (all of them when tout).</summary>
        Friend Overridable Sub Appliquer(ByVal c As Carte_Simulee, ByVal tout As Boolean)
        End Sub
    End Class

    Public Class InterfaceKit
        Inherits Phidget

        Public Event SensorChange As SensorChangeEventHandler
        Public Event InputChange As InputChangeEventHandler
        Public Event OutputChange As OutputChangeEventHandler

        Public ReadOnly sensors As New InterfaceKitAnalogSensors()
        Public ReadOnly inputs As New InterfaceKitDigitalInputs()
        Public ReadOnly outputs As InterfaceKitDigitalOutputs

        Public Sub New()
            outputs = New InterfaceKitDigitalOutputs(Me)
        End Sub

        Friend Overrides Sub Appliquer(ByVal c As Carte_Simulee, ByVal tout As Boolean)
            For i As Integer = 0 To 7
                Dim capteur As InterfaceKitAnalogSensor = sensors.Item(i)
                If tout OrElse Math.Abs(c.Capteurs(i) - capteur.Value) >= Math.Max(capteur.Sensitivity, 1) Then
                    capteur.Value = c.Capteurs(i)
                    RaiseEvent SensorChange(Me, New SensorChangeEventArgs(i, c.Capteurs(i)))
                End If
            Next
            For i As Integer = 0 To 7
                If tout OrElse inputs.Item(i) <> c.Entrees(i) Then
                    inputs.Etats(i) = c.Entrees(i)
                    RaiseEvent InputChange(Me, New InputChangeEventArgs(i, c.Entrees(i)))
                End If
            Next
        End Sub

        Friend Sub Sortie_Ecrite(ByVal index As Integer, ByVal valeur As Boolean)
            If Attached Then RaiseEvent OutputChange(Me, New OutputChangeEventArgs(index, valeur))
        End Sub
    End Class

    Public Class InterfaceKitAnalogSensor
        Public Sensitivity As Integer = 10
        Public Value As Integer
    End Class

    Public Class InterfaceKitAnalogSensors
        ''' <summary>
        ''' Always eight sensors, inputs and outputs whatever the board, where the library sizes
        ''' these collections from the attached board's model.
        ''' </summary>
        Private ReadOnly Capteurs() As InterfaceKitAnalogSensor = {New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor, New InterfaceKitAnalogSensor}

        Public ReadOnly Property Count As Integer
            Get
                Return Capteurs.Length
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As InterfaceKitAnalogSensor
            Get
                Return Capteurs(index)
            End Get
        End Property
    End Class

    Public Class InterfaceKitDigitalInputs
        Friend Etats(7) As Boolean

        Public ReadOnly Property Count As Integer
            Get
                Return Etats.Length
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Boolean
            Get
                Return Etats(index)
            End Get
        End Property
    End Class

    Public Class InterfaceKitDigitalOutputs
        Private ReadOnly Etats(7) As Boolean
        Private ReadOnly Kit As InterfaceKit

        Friend Sub New(ByVal kit As InterfaceKit)
            Me.Kit = kit
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Etats.Length
            End Get
        End Property

        ''' <summary>
        ''' The setter only stores the state and raises OutputChange when attached, writing no
        ''' board; it never throws, whereas the library throws a PhidgetException when no board is
        ''' attached.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As Boolean
            Get
                Return Etats(index)
            End Get
            Set(ByVal value As Boolean)
                Etats(index) = value
                Kit.Sortie_Ecrite(index, value)
            End Set
        End Property
    End Class

    ''' <summary>Declared by the board window; it manages nothing here.</summary>
    Public Class Manager
    End Class

End Namespace

Namespace Phidgets.Events

    Public Delegate Sub AttachEventHandler(ByVal sender As Object, ByVal e As AttachEventArgs)
    Public Delegate Sub DetachEventHandler(ByVal sender As Object, ByVal e As DetachEventArgs)
    Public Delegate Sub ErrorEventHandler(ByVal sender As Object, ByVal e As ErrorEventArgs)
    Public Delegate Sub ServerConnectEventHandler(ByVal sender As Object, ByVal e As ServerConnectEventArgs)
    Public Delegate Sub ServerDisconnectEventHandler(ByVal sender As Object, ByVal e As ServerDisconnectEventArgs)
    Public Delegate Sub SensorChangeEventHandler(ByVal sender As Object, ByVal e As SensorChangeEventArgs)
    Public Delegate Sub InputChangeEventHandler(ByVal sender As Object, ByVal e As InputChangeEventArgs)
    Public Delegate Sub OutputChangeEventHandler(ByVal sender As Object, ByVal e As OutputChangeEventArgs)

    Public Class AttachEventArgs
        Inherits EventArgs
        Public ReadOnly Device As Phidget
        Public Sub New(ByVal device As Phidget)
            Me.Device = device
        End Sub
    End Class

    Public Class DetachEventArgs
        Inherits AttachEventArgs
        Public Sub New(ByVal device As Phidget)
            MyBase.New(device)
        End Sub
    End Class

    Public Class ServerConnectEventArgs
        Inherits AttachEventArgs
        Public Sub New(ByVal device As Phidget)
            MyBase.New(device)
        End Sub
    End Class

    Public Class ServerDisconnectEventArgs
        Inherits AttachEventArgs
        Public Sub New(ByVal device As Phidget)
            MyBase.New(device)
        End Sub
    End Class

    Public Class ErrorEventArgs
        Inherits EventArgs
        Public ReadOnly exception As PhidgetException
        Public Sub New(ByVal ex As PhidgetException)
            exception = ex
        End Sub
        Public ReadOnly Property Code As Integer
            Get
                Return exception.Code
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return exception.Description
            End Get
        End Property
        Public ReadOnly Property Type As String
            Get
                Return exception.Type
            End Get
        End Property
    End Class

    Public Class SensorChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Index As Integer
        Public ReadOnly Value As Integer
        Public Sub New(ByVal index As Integer, ByVal value As Integer)
            Me.Index = index
            Me.Value = value
        End Sub
    End Class

    Public Class InputChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Index As Integer
        Public ReadOnly Value As Boolean
        Public Sub New(ByVal index As Integer, ByVal value As Boolean)
            Me.Index = index
            Me.Value = value
        End Sub
    End Class

    Public Class OutputChangeEventArgs
        Inherits InputChangeEventArgs
        Public Sub New(ByVal index As Integer, ByVal value As Boolean)
            MyBase.New(index, value)
        End Sub
    End Class

End Namespace
