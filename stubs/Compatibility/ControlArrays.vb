' Stand-in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6 (the Visual Basic 6
' compatibility library), which cannot be had here: LabelArray, ButtonArray, RadioButtonArray,
' TextBoxArray, PanelArray and ToolStripMenuItemArray. The designers give each control its index
' with SetIndex; the array then hands the control back by index, tells a control's index, and
' raises the events the program handles (Click of a ButtonArray, CheckedChanged of a
' RadioButtonArray) with the control itself as sender.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class BaseControlArray(Of T As Class)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_Elements As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Element As T, ByVal Index As Short)
            If Not m_Elements.ContainsValue(Element) Then Relier(Element)
            m_Elements(Index) = Element
        End Sub

        Public Function GetIndex(ByVal Element As T) As Short
            For Each Paire As KeyValuePair(Of Short, T) In m_Elements
                If Paire.Value Is Element Then Return Paire.Key
            Next
            Throw New ArgumentException("Le contrôle ne fait pas partie de ce groupe.")
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return m_Elements(Index)
            End Get
        End Property

        ' Joins the control's events to the array's.
        Protected Overridable Sub Relier(ByVal Element As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub Relier(ByVal Element As Button)
            AddHandler Element.Click, Sub(sender As Object, e As EventArgs) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub Relier(ByVal Element As RadioButton)
            AddHandler Element.CheckedChanged, Sub(sender As Object, e As EventArgs) RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits BaseControlArray(Of Panel)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ToolStripMenuItemArray
        Inherits BaseControlArray(Of ToolStripMenuItem)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
