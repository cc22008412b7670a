' Tree list operation that gathers the ID of a start node and of every node below it into a
' caller-supplied list. It also records whether any of those descendants is marked read-only.
' Afterwards the caller reads the filled list and istLoeschbar.
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports System.Collections.Generic

Public Class MyNodesOperationChild
    Inherits TreeListOperation

    'Links https://documentation.devexpress.com/IPF/DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation.class 
    'https://supportcenter.devexpress.com/ticket/details/t909961/gridcontrol-custom-filtering
    'https://supportcenter.devexpress.com/internal/features/11847/Filtering-events

    Dim parentNode As TreeListNode
    ''' <summary>
    ''' Column name used to read each node's ID.
    ''' </summary>
    Dim _nodeIDField As String
    ''' <summary>
    ''' Shared with the caller, which reads the collected IDs from this list.
    ''' </summary>
    Dim nodeIDsToDelete As List(Of Integer)
    ''' <summary>
    ''' Starts True and becomes False once any descendant has istSchreibgeschuetzt set. It is never
    ''' reset.
    ''' </summary>
    Dim _deleteAllNodes As Boolean = True

    Public Sub New(node As TreeListNode, nodeIdField As String, nodesIDToDelete As List(Of Integer))
        Me.parentNode = node
        Me._nodeIDField = nodeIdField
        Me.nodeIDsToDelete = nodesIDToDelete
        nodeIDsToDelete.Clear()
        nodeIDsToDelete.Add(parentNode.GetValue(nodeIdField))
    End Sub
    ''' <summary>
    ''' With löschen False, earlier IDs are kept, so several subtrees can be collected into one
    ''' list.
    ''' </summary>
    Public Sub New(node As TreeListNode, nodeIdField As String, nodesIDToDelete As List(Of Integer), löschen As Boolean)
        Me.parentNode = node
        Me._nodeIDField = nodeIdField
        Me.nodeIDsToDelete = nodesIDToDelete
        If löschen Then nodeIDsToDelete.Clear()
        nodeIDsToDelete.Add(parentNode.GetValue(nodeIdField))
    End Sub
    Public Overrides Sub Execute(ByVal node As TreeListNode)
        ' Only descendants are added, which keeps the start node from being listed twice. The
        ' start node's own read-only flag is not checked.
        If node.HasAsParent(parentNode) Then
            nodeIDsToDelete.Add(CInt(node.GetValue(_nodeIDField)))
            If node.GetValue("istSchreibgeschuetzt") = True Then _deleteAllNodes = False
        End If
    End Sub
    Public ReadOnly Property istLoeschbar As Boolean
        Get
            Return Me._deleteAllNodes
        End Get
    End Property
    ''' <summary>
    ''' Returning True lets the operation reach grandchildren and deeper levels, not only direct
    ''' children.
    ''' </summary>
    Public Overrides Function NeedsVisitChildren(ByVal node As TreeListNode) As Boolean
        Return True
    End Function
End Class
