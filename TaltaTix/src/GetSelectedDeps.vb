' Collects the ids of checked tree nodes whose img column is 1 into EidList; returning True from
' NeedsFullIteration makes the traversal also visit nodes inside collapsed branches.
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Public Class GetSelectedDeps
    Inherits TreeListOperation
    Private _EidList As List(Of String) = New List(Of String)
    Public ReadOnly Property EidList() As List(Of String)
        Get
            Return _EidList
        End Get
    End Property
    Public Overrides Sub Execute(ByVal n As DevExpress.XtraTreeList.Nodes.TreeListNode)

        If n.Checked Then
            ' Example: a checked node with img 1 and id "D42" adds "42", because Remove(0, 1)
            ' drops the first character.
            If CInt(n("img")) = 1 Then _EidList.Add(n("id").ToString.Remove(0, 1))
        End If
    End Sub
    Public Overrides ReadOnly Property NeedsFullIteration() As Boolean
        Get
            Return True
        End Get

    End Property
End Class
