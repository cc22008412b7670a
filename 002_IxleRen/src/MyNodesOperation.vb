' Collects the ID of a start node and of each visited descendant into a list shared with the
' caller, and flags whether any descendant is read-only. The constructor seeds the list, Execute
' runs once per visited node, and istLoeschbar is read after the walk.
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Public Class MyNodesOperation
    Inherits TreeListOperation

    Public Sub New(node As TreeListNode, nodeIdField As String, nodesIDToDelete As List(Of Integer))
        Me.parentNode = node
        Me.nodeIDField = nodeIdField
        Me.nodeIDsToDelete = nodesIDToDelete
        ' The caller's list is emptied first, so it ends up holding only this subtree's IDs.
        nodeIDsToDelete.Clear()
        Me.nodeIDsToDelete.Add(Me.parentNode.GetValue(nodeIdField))
    End Sub
    Public Sub New(node As TreeListNode, nodeIdField As String, nodesIDToDelete As List(Of Integer), löschen As Boolean)
        Me.parentNode = node
        Me.nodeIDField = nodeIdField
        Me.nodeIDsToDelete = nodesIDToDelete
        ' With löschen False, earlier IDs stay, so several subtrees can accumulate in one list.
        If löschen Then nodeIDsToDelete.Clear()
        Me.nodeIDsToDelete.Add(Me.parentNode.GetValue(nodeIdField))
    End Sub
    Private parentNode As TreeListNode
    Private nodeIDField As String
    Private nodeIDsToDelete As List(Of Integer)
    Public Overrides Sub Execute(node As TreeListNode)
        If node.HasAsParent(Me.parentNode) Then
            Me.nodeIDsToDelete.Add(node.GetValue(nodeIDField))
            ' A single read-only descendant makes istLoeschbar False, and nothing sets it back to
            ' True.
            If node.GetValue("istSchreibgeschuetzt") = True Then _deleteAllNodes = False
        End If
    End Sub
    Private _deleteAllNodes As Boolean = True
    Public ReadOnly Property istLoeschbar As Boolean
        Get
            Return _deleteAllNodes
        End Get
    End Property
    ''' <summary>
    ''' Returning True lets the walk reach descendants at every depth.
    ''' </summary>
    Public Overrides Function NeedsVisitChildren(node As TreeListNode) As Boolean
        Return True
    End Function
End Class
