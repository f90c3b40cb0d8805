' Stand-in for the shapes of Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs),
' which cannot be had here: ShapeContainer, the control on which the shapes are drawn, and the
' rectangles and lines that the designers put on it, with the properties they set. A shape is no
' control: its container paints it, and paints again when one of its properties changes.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' ShapeContainer.OnPaint calls each visible shape's Dessiner, but a shape learns its container
    ''' only when ShapeCollection inserts it. Until then, a setter just stores the value and
    ''' Redessiner does nothing; the Invalidate at insertion then shows it.
    ''' </summary>
    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public Enum FillStyle
        Solid = 0
        Transparent = 1
    End Enum

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly m_Shapes As ShapeCollection

        Public Sub New()
            m_Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return m_Shapes
            End Get
        End Property

        ' The first shape of the collection is drawn last, on top of the others.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = m_Shapes.Count - 1 To 0 Step -1
                If m_Shapes(i).Visible Then m_Shapes(i).Dessiner(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly m_Container As ShapeContainer

        Friend Sub New(ByVal Container As ShapeContainer)
            m_Container = Container
        End Sub

        Public Sub AddRange(ByVal Shapes() As Shape)
            For Each Forme As Shape In Shapes
                Add(Forme)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion is handled here: removing a shape leaves its Parent set and does not
        ''' repaint the container, unlike the Power Packs, where a removed shape leaves its
        ''' container at once.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = m_Container
            m_Container.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Shapes in this stub raise no events, unlike the Power Packs shapes, which raise mouse events
    ''' such as Click.
    ''' </summary>
    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private m_Visible As Boolean = True
        Private m_BorderColor As Color = SystemColors.WindowText
        Private m_BorderStyle As DashStyle = DashStyle.Solid
        Private m_BorderWidth As Integer = 1

        Friend Parent As ShapeContainer

        Public Property Name As String

        Public Property Visible() As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal Valeur As Boolean)
                m_Visible = Valeur
                Redessiner()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal Valeur As Color)
                m_BorderColor = Valeur
                Redessiner()
            End Set
        End Property

        Public Property BorderStyle() As DashStyle
            Get
                Return m_BorderStyle
            End Get
            Set(ByVal Valeur As DashStyle)
                m_BorderStyle = Valeur
                Redessiner()
            End Set
        End Property

        Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Valeur As Integer)
                m_BorderWidth = Valeur
                Redessiner()
            End Set
        End Property

        Protected Sub Redessiner()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Protected Function CrayonBord() As Pen
            Dim Crayon As New Pen(m_BorderColor, m_BorderWidth)
            Crayon.DashStyle = m_BorderStyle
            Return Crayon
        End Function

        Friend MustOverride Sub Dessiner(ByVal g As Graphics)
    End Class

    Public MustInherit Class SimpleShape
        Inherits Shape

        Private m_Location As Point
        Private m_Size As Size
        Private m_BackColor As Color = SystemColors.Control
        Private m_BackStyle As PowerPacks.BackStyle = PowerPacks.BackStyle.Transparent
        Private m_FillColor As Color = Color.Black
        Private m_FillStyle As PowerPacks.FillStyle = PowerPacks.FillStyle.Transparent

        Public Property Location() As Point
            Get
                Return m_Location
            End Get
            Set(ByVal Valeur As Point)
                m_Location = Valeur
                Redessiner()
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return m_Size
            End Get
            Set(ByVal Valeur As Size)
                m_Size = Valeur
                Redessiner()
            End Set
        End Property

        Public Property Left() As Integer
            Get
                Return m_Location.X
            End Get
            Set(ByVal Valeur As Integer)
                Location = New Point(Valeur, m_Location.Y)
            End Set
        End Property

        Public Property Top() As Integer
            Get
                Return m_Location.Y
            End Get
            Set(ByVal Valeur As Integer)
                Location = New Point(m_Location.X, Valeur)
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return m_Size.Width
            End Get
            Set(ByVal Valeur As Integer)
                Size = New Size(Valeur, m_Size.Height)
            End Set
        End Property

        Public Property Height() As Integer
            Get
                Return m_Size.Height
            End Get
            Set(ByVal Valeur As Integer)
                Size = New Size(m_Size.Width, Valeur)
            End Set
        End Property

        Public Property BackColor() As Color
            Get
                Return m_BackColor
            End Get
            Set(ByVal Valeur As Color)
                m_BackColor = Valeur
                Redessiner()
            End Set
        End Property

        Public Property BackStyle() As PowerPacks.BackStyle
            Get
                Return m_BackStyle
            End Get
            Set(ByVal Valeur As PowerPacks.BackStyle)
                m_BackStyle = Valeur
                Redessiner()
            End Set
        End Property

        Public Property FillColor() As Color
            Get
                Return m_FillColor
            End Get
            Set(ByVal Valeur As Color)
                m_FillColor = Valeur
                Redessiner()
            End Set
        End Property

        ' Only Solid fills; any other style leaves the inside as BackStyle and BackColor make it.
        Public Property FillStyle() As PowerPacks.FillStyle
            Get
                Return m_FillStyle
            End Get
            Set(ByVal Valeur As PowerPacks.FillStyle)
                m_FillStyle = Valeur
                Redessiner()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Draws no rounded corners, unlike the Power Packs RectangleShape, whose CornerRadius rounds
    ''' them.
    ''' </summary>
    Public Class RectangleShape
        Inherits SimpleShape

        Friend Overrides Sub Dessiner(ByVal g As Graphics)
            Dim Cadre As New Rectangle(Location, Size)
            If BackStyle = PowerPacks.BackStyle.Opaque Then
                Using Pinceau As New SolidBrush(BackColor)
                    g.FillRectangle(Pinceau, Cadre)
                End Using
            End If
            If FillStyle = PowerPacks.FillStyle.Solid Then
                Using Pinceau As New SolidBrush(FillColor)
                    g.FillRectangle(Pinceau, Cadre)
                End Using
            End If
            If BorderWidth > 0 Then
                Using Crayon As Pen = CrayonBord()
                    g.DrawRectangle(Crayon, Cadre.X, Cadre.Y, Cadre.Width - 1, Cadre.Height - 1)
                End Using
            End If
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private m_X1, m_Y1, m_X2, m_Y2 As Integer

        Public Property X1() As Integer
            Get
                Return m_X1
            End Get
            Set(ByVal Valeur As Integer)
                m_X1 = Valeur
                Redessiner()
            End Set
        End Property

        Public Property Y1() As Integer
            Get
                Return m_Y1
            End Get
            Set(ByVal Valeur As Integer)
                m_Y1 = Valeur
                Redessiner()
            End Set
        End Property

        Public Property X2() As Integer
            Get
                Return m_X2
            End Get
            Set(ByVal Valeur As Integer)
                m_X2 = Valeur
                Redessiner()
            End Set
        End Property

        Public Property Y2() As Integer
            Get
                Return m_Y2
            End Get
            Set(ByVal Valeur As Integer)
                m_Y2 = Valeur
                Redessiner()
            End Set
        End Property

        Friend Overrides Sub Dessiner(ByVal g As Graphics)
            If BorderWidth > 0 Then
                Using Crayon As Pen = CrayonBord()
                    g.DrawLine(Crayon, m_X1, m_Y1, m_X2, m_Y2)
                End Using
            End If
        End Sub
    End Class

End Namespace
