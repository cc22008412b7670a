Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

''' <summary>
''' Keeps what the user sees of a TreeList across a refill: the expanded nodes, the focused node and
''' the node at the top of the view. Nodes are remembered by their key value (KeyFieldName, "ID"), not
''' by the node objects, because a TableAdapter.Fill replaces every row and so every node.
''' Use: SaveState before the refill, LoadState after it.
''' </summary>
Public Class TreeListViewState
    Private ReadOnly _treeList As TreeList
    Private ReadOnly _expandierteKnoten As New List(Of Object)
    Private _fokusKnoten As Object = Nothing
    Private _obersterKnoten As Object = Nothing
    ''' <summary>
    ''' False until SaveState has run, so a LoadState without a saved state leaves the tree as it is.
    ''' </summary>
    Private _gespeichert As Boolean = False

    Public Sub New(treeList As TreeList)
        _treeList = treeList
    End Sub

    ''' <summary>
    ''' Remembers the key values of the expanded nodes, of the focused node and of the top node.
    ''' </summary>
    Public Sub SaveState()
        _expandierteKnoten.Clear()
        For Each node As TreeListNode In _treeList.GetNodeList()
            If node.Expanded AndAlso node.HasChildren Then
                _expandierteKnoten.Add(Schluessel(node))
            End If
        Next
        _fokusKnoten = Schluessel(_treeList.FocusedNode)
        _obersterKnoten = Schluessel(_treeList.GetNodeByVisibleIndex(_treeList.TopVisibleNodeIndex))
        _gespeichert = True
    End Sub

    ''' <summary>
    ''' Expands exactly the remembered nodes that still exist (all others are collapsed), then focuses
    ''' the remembered node and scrolls the remembered top node back to the top. Nodes that no longer
    ''' exist are skipped; if the focused node is gone, the tree keeps its own focus.
    ''' </summary>
    Public Sub LoadState()
        If Not _gespeichert Then Exit Sub

        _treeList.BeginUpdate()
        Try
            For Each node As TreeListNode In _treeList.GetNodeList()
                If node.HasChildren Then
                    node.Expanded = EnthaeltSchluessel(Schluessel(node))
                End If
            Next

            Dim fokus As TreeListNode = KnotenZu(_fokusKnoten)
            If fokus IsNot Nothing Then
                _treeList.FocusedNode = fokus
            End If
        Finally
            _treeList.EndUpdate()
        End Try

        Dim oben As TreeListNode = KnotenZu(_obersterKnoten)
        If oben IsNot Nothing Then
            Dim index As Integer = _treeList.GetVisibleIndexByNode(oben)
            If index >= 0 Then _treeList.TopVisibleNodeIndex = index
        End If
    End Sub

    Private Function Schluessel(node As TreeListNode) As Object
        If node Is Nothing Then Return Nothing
        Dim wert As Object = node.GetValue(_treeList.KeyFieldName)
        If IsDBNull(wert) Then Return Nothing
        Return wert
    End Function

    Private Function KnotenZu(schluesselWert As Object) As TreeListNode
        If schluesselWert Is Nothing Then Return Nothing
        Return _treeList.FindNodeByKeyID(schluesselWert)
    End Function

    Private Function EnthaeltSchluessel(schluesselWert As Object) As Boolean
        If schluesselWert Is Nothing Then Return False
        For Each gespeichert As Object In _expandierteKnoten
            If gespeichert IsNot Nothing AndAlso gespeichert.Equals(schluesselWert) Then Return True
        Next
        Return False
    End Function
End Class
