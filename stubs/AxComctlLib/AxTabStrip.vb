' Stand-in for AxComctlLib.AxTabStrip, the Windows Forms wrapper of the TabStrip ActiveX control
' of the Windows Common Controls (ComctlLib), which cannot be had here (no COM). A plain control
' that draws its two tabs, selects the tab clicked, and raises ClickEvent; SelectedItem.Index
' counts from 1. The saved ActiveX state (OcxState) is taken and not read: the tabs are the two
' panels that the form switches between, Informations (frmInfo) and Généralités (frmGene).
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Namespace ComctlLib

    ''' <summary>
    ''' Only Index is public here, and neither it nor Caption can be set; the library's Tab object
    ''' also exposes Caption, Key and Selected to callers, who can read and set them.
    ''' </summary>
    Public Class Tab
        Private ReadOnly m_Index As Short
        Private ReadOnly m_Caption As String

        Friend Sub New(ByVal Index As Short, ByVal Caption As String)
            m_Index = Index
            m_Caption = Caption
        End Sub

        Public ReadOnly Property Index() As Short
            Get
                Return m_Index
            End Get
        End Property

        Friend ReadOnly Property Caption() As String
            Get
                Return m_Caption
            End Get
        End Property
    End Class

End Namespace

Namespace AxComctlLib

    Public Class AxTabStrip
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly m_Onglets() As ComctlLib.Tab = {New ComctlLib.Tab(1, "Informations"), New ComctlLib.Tab(2, "Généralités")}
        Private m_Selection As ComctlLib.Tab = m_Onglets(0)

        Public Event ClickEvent As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property OcxState() As AxHost.State

        ''' <summary>
        ''' Read-only here, so a tab changes only on a click; the ActiveX TabStrip also lets code
        ''' set SelectedItem to select a tab.
        ''' </summary>
        Public ReadOnly Property SelectedItem() As ComctlLib.Tab
            Get
                Return m_Selection
            End Get
        End Property

        Private Function CadreOnglet(ByVal i As Integer) As Rectangle
            Dim Gauche As Integer = 2
            For j As Integer = 0 To i - 1
                Gauche += LargeurOnglet(j)
            Next
            Return New Rectangle(Gauche, 0, LargeurOnglet(i), Height - 1)
        End Function

        Private Function LargeurOnglet(ByVal i As Integer) As Integer
            Return TextRenderer.MeasureText(m_Onglets(i).Caption, Font).Width + 16
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            For i As Integer = 0 To m_Onglets.Length - 1
                Dim Cadre As Rectangle = CadreOnglet(i)
                If m_Onglets(i) Is m_Selection Then
                    e.Graphics.FillRectangle(SystemBrushes.Window, Cadre.X, Cadre.Y, Cadre.Width, Cadre.Height + 1)
                End If
                e.Graphics.DrawLines(SystemPens.ControlDark, New Point() {New Point(Cadre.Left, Cadre.Bottom), Cadre.Location, New Point(Cadre.Right, Cadre.Top), New Point(Cadre.Right, Cadre.Bottom)})
                TextRenderer.DrawText(e.Graphics, m_Onglets(i).Caption, Font, Cadre, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For i As Integer = 0 To m_Onglets.Length - 1
                If CadreOnglet(i).Contains(e.Location) Then
                    m_Selection = m_Onglets(i)
                    Invalidate()
                    RaiseEvent ClickEvent(Me, EventArgs.Empty)
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
