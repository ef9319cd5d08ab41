' Stand-in for the Visual Basic PowerPacks shapes, which cannot be had here: only the shapes and
' members that Acquisition uses. A ShapeContainer is a control that draws the lines it holds.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes.Liste
                s.Dessiner(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Friend ReadOnly Liste As New List(Of Shape)
        Private ReadOnly Conteneur As ShapeContainer

        Friend Sub New(ByVal conteneur As ShapeContainer)
            Me.Conteneur = conteneur
        End Sub

        Public Sub Add(ByVal s As Shape)
            If s.Parent IsNot Nothing Then s.Parent.Shapes.Remove(s)
            Liste.Add(s)
            s.Parent = Conteneur
            Conteneur.Invalidate()
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Public Sub Remove(ByVal s As Shape)
            If Liste.Remove(s) Then
                s.Parent = Nothing
                Conteneur.Invalidate()
            End If
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Liste.Count
            End Get
        End Property
    End Class

    Public MustInherit Class Shape
        Implements IDisposable

        Public Name As String = String.Empty
        ''' <summary>
        ''' A plain field in this stub: setting it does not add the shape to that container's
        ''' Shapes, whereas PowerPacks' Parent setter adds it there.
        ''' </summary>
        Public Parent As ShapeContainer

        Public Sub New()
        End Sub

        ''' <summary>A shape made on a container is drawn by it at once.</summary>
        Public Sub New(ByVal parent As ShapeContainer)
            parent.Shapes.Add(Me)
        End Sub

        Friend MustOverride Sub Dessiner(ByVal g As Graphics)

        Protected Sub Redessiner()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        ''' <summary>Takes the shape off its container, which stops drawing it.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If Parent IsNot Nothing Then Parent.Shapes.Remove(Me)
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private _debut As Point
        Private _fin As Point
        Private _epaisseur As Integer = 1
        Private _couleur As Color = SystemColors.WindowText

        Public Sub New()
        End Sub

        Public Sub New(ByVal parent As ShapeContainer)
            MyBase.New(parent)
        End Sub

        Public Property StartPoint As Point
            Get
                Return _debut
            End Get
            Set(ByVal value As Point)
                _debut = value
                Redessiner()
            End Set
        End Property

        Public Property EndPoint As Point
            Get
                Return _fin
            End Get
            Set(ByVal value As Point)
                _fin = value
                Redessiner()
            End Set
        End Property

        Public Property X1 As Integer
            Get
                Return _debut.X
            End Get
            Set(ByVal value As Integer)
                StartPoint = New Point(value, _debut.Y)
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _debut.Y
            End Get
            Set(ByVal value As Integer)
                StartPoint = New Point(_debut.X, value)
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _fin.X
            End Get
            Set(ByVal value As Integer)
                EndPoint = New Point(value, _fin.Y)
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _fin.Y
            End Get
            Set(ByVal value As Integer)
                EndPoint = New Point(_fin.X, value)
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _epaisseur
            End Get
            Set(ByVal value As Integer)
                _epaisseur = value
                Redessiner()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _couleur
            End Get
            Set(ByVal value As Color)
                _couleur = value
                Redessiner()
            End Set
        End Property

        Friend Overrides Sub Dessiner(ByVal g As Graphics)
            Using crayon As New Pen(_couleur, _epaisseur)
                g.DrawLine(crayon, _debut, _fin)
            End Using
        End Sub
    End Class

End Namespace
