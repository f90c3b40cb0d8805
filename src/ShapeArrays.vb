Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Control arrays of shapes, as the upgrade from VB6 wrote them in the designers: the
''' RectangleShapeArray Surface of the screens and the LineShapeArray Line1 of frmIRRedevable.
''' Each shape is given its index with SetIndex between BeginInit and EndInit.
''' </summary>
Public Class ShapeArray(Of T As Shape)
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.ISupportInitialize

    Private ReadOnly Formes As New Dictionary(Of Short, T)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Container.Add(Me)
    End Sub

    Public Sub SetIndex(ByVal Forme As T, ByVal Index As Short)
        Formes(Index) = Forme
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class RectangleShapeArray
    Inherits ShapeArray(Of RectangleShape)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub
End Class

Public Class LineShapeArray
    Inherits ShapeArray(Of LineShape)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub
End Class
