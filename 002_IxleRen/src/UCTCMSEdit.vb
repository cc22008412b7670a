' Shows a tree of folders and files in a DevExpress TreeList filled from the View_Treeview table,
' and lets the user create, rename, hide, show, delete, move, open and export entries. Every
' change is written straight to SQL Server, each time through a new short-lived connection. A
' mouse click stores the clicked node's internal Id in _klicked_NodeID. Most single-node actions
' look that node up again with FindNodeByID, and setMenue uses it to enable the host form's
' buttons. Bulk actions hand each selected node and the shared nodeIDsToDelete list to
' MyNodesOperation, then act on every ID in that list. After writing to the database, the view is
' refilled between treeListViewState.SaveState and LoadState.
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList.ViewInfo

Public Class UCTCMSEdit

    ''' <summary>
    ''' Shared ID list handed to MyNodesOperation by the delete, hide, show, assignment and interval
    ''' actions; each of them reads it after the iterator has run. Despite its name, it feeds all of
    ''' these actions, not only deletion. OrdnerLöschen treats a count above one as a folder that
    ''' still has content.
    ''' </summary>
    Private nodeIDsToDelete As New List(Of Integer)
    ''' <summary>
    ''' Field name of the database key column, used with GetValue and FindNodeByFieldValue. It is
    ''' not the same as TreeListNode.Id, the TreeList's internal node number that FindNodeByID
    ''' expects.
    ''' </summary>
    Private Const ID As String = "ID"
    ''' <summary>
    ''' Field name of the parent key column; in the code shown it is read only by the export loop.
    ''' </summary>
    Private Const PARENT_ID As String = "ParentID"
    ''' <summary>
    ''' Internal TreeListNode.Id of the node the user last clicked, not its ID field value. The
    ''' constructor sets it, mouse clicks update it, and deleting a folder moves it to the parent.
    ''' The action methods resolve it with FindNodeByID.
    ''' </summary>
    Private _klicked_NodeID As Integer = 0
    Private _klicked_NodeIndex As Integer = 0
    ''' <summary>
    ''' Created on first use in NodeCellStyle and reused afterwards, so bold cells share one Font
    ''' instead of building one per paint.
    ''' </summary>
    Private boldFont As Font
    Private _deleteAllNodes As Boolean = True
    ''' <summary>
    ''' Created in the Load handler; RefreshTreeList and the assignment handlers call it, so they
    ''' rely on Load having run first.
    ''' </summary>
    Private treeListViewState As TreeListViewState


    ''' <summary>
    ''' Fills the view and selects the first root node, so _klicked_NodeID refers to a real node
    ''' before any click. This requires the filled view to contain at least one root node.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        ' Custom sort mode makes the TreeList raise CustomColumnSort for the first column, with
        ' ascending order as the base direction.
        TreeListGARRIBEXEdit.Columns(0).SortMode = ColumnSortMode.Custom
        TreeListGARRIBEXEdit.Columns(0).SortOrder = SortOrder.Ascending

        ' The data must be loaded before ExpandToLevel and the selection calls, because nodes
        ' exist only after the fill.
        Me.View_TreeviewTableAdapter1.Fill(Me.IxleRenDataSet2.View_Treeview)
        TreeListGARRIBEXEdit.ExpandToLevel(1)
        ' BeginUpdate/EndUpdate group the focus and selection change so the list repaints only
        ' once.
        TreeListGARRIBEXEdit.BeginUpdate()
        TreeListGARRIBEXEdit.SetFocusedNode(TreeListGARRIBEXEdit.Nodes.First)
        TreeListGARRIBEXEdit.SelectNode(TreeListGARRIBEXEdit.Nodes.First)
        TreeListGARRIBEXEdit.EndUpdate()
        ' Selection(0) is the node just selected above; its internal Id becomes the starting point
        ' for setMenue in Load.
        _klicked_NodeID = TreeListGARRIBEXEdit.Selection(0).Id

    End Sub

    ''' <summary>
    ''' Left and right clicks both record the node under the pointer. A click on empty space leaves
    ''' the previous _klicked_NodeID in place. A right click over a row also rebuilds the assignment
    ''' submenus and opens the popup menu.
    ''' </summary>
    Private Sub TreeList1_MouseDown(sender As Object, e As MouseEventArgs) Handles TreeListGARRIBEXEdit.MouseDown


        Dim myTreeList As TreeList = TryCast(sender, TreeList)
        Dim myTreeListViewInfo As TreeListViewInfo = myTreeList.ViewInfo
        ' Row info decides whether the popup appears, while hit info decides whether a node is
        ' recorded; the two are checked separately.
        Dim myRowInfo As RowInfo = myTreeListViewInfo.GetRowInfoByPoint(e.Location)
        Dim myTreeListHitInfo As TreeListHitInfo = myTreeList.CalcHitInfo(e.Location)

        If e.Button = MouseButtons.Right Then
            If myTreeListHitInfo.Node IsNot Nothing Then
                Dim index As Integer = myTreeList.GetNodeIndex(myTreeListHitInfo.Node)
                _klicked_NodeID = myTreeListHitInfo.Node.Id
                _klicked_NodeIndex = index
            End If
            If myRowInfo IsNot Nothing Then
                ' Control.MousePosition gives screen coordinates, which is the form ShowPopup
                ' takes, so no client conversion is done here.
                Dim location As Point = Control.MousePosition
                ' refreshUser reads the node stored in _klicked_NodeID, so it must run after the
                ' hit node has been recorded above.
                refreshUser()
                refreshIntervall()
                ' With more than one selected row, the single-node actions are hidden; the
                ' permission check right below then overrides entry 13 either way.
                ItemVisible(PopupMenu1, myTreeList.Selection.Count > 1)

                ' Entry 13 is addressed by its position in PopupMenu1.ItemLinks. If the menu is
                ' reordered, a different entry becomes bound to the brkWiederaufnahmeAendern
                ' permission.
                PopupMenu1.ItemLinks(13).Visible = frmStart.angemeldeterBenutzer.hatBerechtigung(Benutzer.enumBerechtigungsOptionen.brkWiederaufnahmeAendern)
                PopupMenu1.ShowPopup(location)
            End If
            Exit Sub
        End If

        If e.Button = MouseButtons.Left Then
            If myTreeListHitInfo.Node IsNot Nothing Then
                Dim index As Integer = myTreeList.GetNodeIndex(myTreeListHitInfo.Node)
                _klicked_NodeID = myTreeListHitInfo.Node.Id
                _klicked_NodeIndex = index
            End If
        End If

    End Sub


    Private Sub BarButtonItemNewFolder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemNewFolder.ItemClick

        neuerOrdnerAnlegen()

    End Sub
    Protected Sub ReloadData()
    End Sub

    ''' <summary>
    ''' Opens the folder dialog for the clicked node, using the ShaddowForm wrapper as a modal host.
    ''' When the dialog returns a title, a child is appended under the clicked node, keyed by the
    ''' dialog's newNodeTextID. Handbuch_Id and Jahr are copied from the parent. ArbeitshilfeID 0
    ''' marks the new node as a folder, which is the test DateiZeileBearbeiten and setMenue use.
    ''' </summary>
    Sub neuerOrdnerAnlegen()


        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        Dim NewOrdnerNode As New frmEditBaumOrdnerNeu(node, True)
        Dim schaden As New ShaddowForm(NewOrdnerNode, frmStart.Size, Me.Location()) ' Shadow your Form
        schaden.ShowDialog()

        If NewOrdnerNode.newNodeText IsNot String.Empty Then
            Dim newnode As DevExpress.XtraTreeList.Nodes.TreeListNode = TreeListGARRIBEXEdit.AppendNode(New Object() {NewOrdnerNode.newNodeTextID}, node)
            newnode.SetValue("Titel", NewOrdnerNode.newNodeText)
            newnode.SetValue("Handbuch_Id", CType(node.GetValue("Handbuch_Id"), Integer))
            newnode.SetValue("Tooltip", "")
            newnode.SetValue("ListimageUrl", 0)
            newnode.SetValue("Jahr", CType(node.GetValue("Jahr"), Integer))
            newnode.SetValue("ArbeitshilfeID", 0)
            newnode.SetValue("istSichtbar", 1)
            newnode.SetValue("istSchreibgeschuetzt", 0)
            TreeListGARRIBEXEdit.SetNodeIndex(newnode, node.Id)
        End If

    End Sub

    ''' <summary>
    ''' Edits the clicked row. A node with ArbeitshilfeID above zero is a file and gets the file
    ''' dialog; any other node is a folder and gets the folder dialog, which can only change its
    ''' title. Only the local node values are updated here.
    ''' </summary>
    Sub DateiZeileBearbeiten()

        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        If node.GetValue("ArbeitshilfeID") > 0 Then
            Dim acdEditNode As New frmEditBaumDateiNeu(node, False, False)
            Dim schaden As New ShaddowForm(acdEditNode, frmStart.Size, Me.Location()) ' Shadow your Form
            schaden.ShowDialog()

            ' FireOk gates every write, so cancelling the file dialog leaves the node unchanged.
            If acdEditNode.FireOk Then
                node.SetValue("Titel", acdEditNode.newNodeText)
                node.SetValue("WiederauflageTage", acdEditNode.newNodeTage.ToString)
                node.SetValue("Dateiname", acdEditNode.newNodeDateiname)
                node.SetValue("Kommentar", acdEditNode.newnodeKommentar)
                node.SetValue("WiederauflageVerpflichtend", acdEditNode.newNodeistWiederauflage)
                node.SetValue("VersionUp", acdEditNode.newNodeVersionMajor)
                node.SetValue("VersionLo", acdEditNode.newNodeVersionMinor)
                node.SetValue("Art", acdEditNode.newnodeArt)
                ' The Version cell is drawn from VersionUp and VersionLo in CustomDrawNodeCell, so
                ' it is repainted explicitly after those two values change.
                TreeListGARRIBEXEdit.RefreshCell(node, TreeListGARRIBEXEdit.Columns.Item("Version"))
            End If
        Else
            Dim acdEditNode As New frmEditBaumOrdnerNeu(node, False)
            Dim schaden As New ShaddowForm(acdEditNode, frmStart.Size, Me.Location()) ' Shadow your Form
            schaden.ShowDialog()

            If acdEditNode.newNodeText IsNot String.Empty Then
                node.SetValue("Titel", acdEditNode.newNodeText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The view state is saved before RefreshDataSource and the refill, and restored after them.
    ''' Without this, the rebuilt tree would lose its expanded nodes and focus.
    ''' </summary>
    Public Sub RefreshTreeList()
        Me.treeListViewState.SaveState()
        ' Refresh the Treelist
        TreeListGARRIBEXEdit.RefreshDataSource()
        Me.View_TreeviewTableAdapter1.Fill(Me.IxleRenDataSet2.View_Treeview)
        Me.treeListViewState.LoadState()
    End Sub

    ''' <summary>
    ''' Hides each selected node together with its subtree. The nodes are marked locally first, then
    ''' the Treeview table and its dependent tables are updated, and the working copies of the
    ''' affected files are removed. A single RefreshTreeList runs after all selected nodes have been
    ''' processed.
    ''' </summary>
    Public Sub ZeileDektivieren()
        For Each node As TreeListNode In TreeListGARRIBEXEdit.Selection
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            ' iterate over the list of the selected node and the child nodes
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)

            Dim sql = String.Empty

            ' for each sub node in the list selected nodeIDsToDelete
            For Each i As Integer In nodeIDsToDelete
                ' The lookup goes by the ID field value, because the collected IDs are database
                ' keys rather than internal node numbers.
                Dim selectedNode As TreeListNode = TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(i.ToString))
                selectedNode.SetValue("istSichtbar", 0)
                ' Builds the list for the SQL IN clause: for IDs 5, 7 and 9 it grows to "5,7,9,"
                ' and the TrimEnd below turns it into "5,7,9".
                sql = sql & i.ToString & ","
                ' The Titel cell draws its visibility icon from istSichtbar, so it must be
                ' repainted after that value changes.
                TreeListGARRIBEXEdit.RefreshCell(selectedNode, TreeListGARRIBEXEdit.Columns.Item("Titel"))
            Next
            UpdateDB_SetVisibilityNodeByList(sql.TrimEnd({","c}), False)
            ' Runs with the same ID list, so the working copies of hidden files are removed right
            ' after the visibility update.
            loescheAktuelleDateien(sql.TrimEnd({","c}))
        Next
        RefreshTreeList()
    End Sub

    ''' <summary>
    ''' Counterpart of ZeileDektivieren with visibility 1. For each file node in the subtree, it
    ''' also makes sure a working copy exists under the same parent, and creates one through
    ''' Arbeitshilfe.SaveDocInArbeitsplatz when the count query finds none. Only cells are repainted
    ''' afterwards; the data is not reloaded.
    ''' </summary>
    Public Sub ZeileAktivieren()
        For Each node As TreeListNode In TreeListGARRIBEXEdit.Selection
            Dim istVorhanden As Boolean = False
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            ' iterate over the list of the selected node and the child nodes
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)
            Dim sql = String.Empty
            ' for each sub node in the list selected nodeIDsToDelete
            For Each i As Integer In nodeIDsToDelete
                ' Reset for every ID so the result of one file's check never carries over to the
                ' next file.
                istVorhanden = False
                Dim selectedNode As TreeListNode = TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(i.ToString))
                selectedNode.SetValue("istSichtbar", 1)
                sql = sql & i.ToString & ","
                TreeListGARRIBEXEdit.RefreshCell(selectedNode, TreeListGARRIBEXEdit.Columns.Item("Titel"))

                Dim tect_Elternknoten As String = ""
                Dim id_Elternknoten As Integer = 0
                ' A root node has no parent, so the parent title stays empty and the parent ID
                ' stays 0 for the check and for the new working copy.
                If selectedNode.ParentNode IsNot Nothing Then
                    tect_Elternknoten = Convert.ToString(selectedNode.ParentNode.GetValue("Titel"))
                    id_Elternknoten = Convert.ToInt32(selectedNode.ParentNode.GetValue(ID))
                End If
                Dim id_Datei As Integer = Convert.ToInt32(selectedNode.GetValue("ArbeitshilfeID"))
                Dim prozess_Datei As String = Convert.ToString(selectedNode.GetValue("Prozess"))

                ' Only file nodes (ArbeitshilfeID not 0) take part in the working-copy check;
                ' folders just get their visibility set.
                If id_Datei <> 0 Then

                    ' Datei im Zustand "aktuelles Bearbeõten zurück kopieren"
                    Dim constring As String = Settings.Default.IXLEREN_ConnectionString
                    Using conn1 As New SqlClient.SqlConnection(constring)
                        ' Counts rows with ID_EDIT = 0 that belong to this parent and this
                        ' original file. For parent 12 and file 40, any matching row means a
                        ' working copy is already there.
                        Using cmd1 As New SqlClient.SqlCommand(String.Format("select count(ID) from Arbeitshilfen where ID_EDIT = 0 AND ParentIDRef = {0} AND ID_ORGINAL={1}", id_Elternknoten, id_Datei))
                            cmd1.Connection = conn1
                            Try
                                conn1.Open()
                                istVorhanden = Convert.ToInt32(cmd1.ExecuteScalar()) > 0
                            Catch ex As Exception
                                ' If the check fails, istVorhanden keeps the False set at the top
                                ' of the loop, so a working copy is still written after the error
                                ' message.
                                MsgBox("Fehler beim Prüfen der Datei (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                            Finally
                                If conn1.State = ConnectionState.Open Then
                                    conn1.Close()
                                End If
                            End Try
                        End Using
                    End Using
                    If Not istVorhanden Then
                        Dim _Arbeitshilfe As New Arbeitshilfe(id_Datei, id_Elternknoten, tect_Elternknoten, frmStart.angemeldeterBenutzer)
                        _Arbeitshilfe.Prozess = prozess_Datei
                        _Arbeitshilfe.SaveDocInArbeitsplatz()
                    End If
                End If
            Next

            ' Runs once per selected node, after its whole subtree has been handled.
            UpdateDB_SetVisibilityNodeByList(sql.TrimEnd({","c}), True)

        Next
    End Sub


    ''' <summary>
    ''' Deletes the clicked folder only if it passes four checks in order: the node must exist,
    ''' istLoeschbar must be true, the folder must be empty, and it must not be write-protected. The
    ''' user then confirms. After the database row and the tree node are removed, orphaned file rows
    ''' are cleaned up, and focus and the menu move to the former parent.
    ''' </summary>
    Public Sub OrdnerLöschen()
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim ParentNode_beforedelete As TreeListNode

        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        If node Is Nothing Then
            Exit Sub
        Else
            ' The parent is saved before Remove, because the removed node can no longer report it.
            ParentNode_beforedelete = node.ParentNode
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)
            Dim sql As String = String.Empty
            Dim nodeIDs = String.Empty

            If myNodesOperation.istLoeschbar = False Then
                MsgBox("Ordenr kann nicht gelöscht werden. Mindestens eine Datei oder ein Unterordner kann nicht gelöscht werden.")
                Exit Sub
            End If

            ' More than one collected ID means the subtree holds more than the folder itself, so
            ' the folder is refused as not empty.
            If nodeIDsToDelete.Count > 1 Then
                MsgBox("Nur leere Ordner können gelöscht werden. Bitte löschen Sie zuerst deren Inhalt.")
                Exit Sub
            End If

            If CType(node.GetValue(colistSchreibgeschuetzt), Boolean) Then
                MsgBox("Ordner ist Schreibgeschützt. Nur eigene angelegte Ordner können gelöscht werden.")
                Exit Sub
            End If

            Dim artwork As MsgBoxResult = MsgBox("Möchte Sie wirklich den Ordner " & node.GetValue("Titel").ToString & " löschen?", MsgBoxStyle.OkCancel, "Löschen - Betätigung")
            If artwork = MsgBoxResult.Ok Then
                ' Only one ID is left at this point, so it is passed on as the whole IN list.
                loescheTreeViewNodeByIDList(nodeIDsToDelete.Item(0))
                node.Remove()
            Else
                Exit Sub
            End If


            ' Runs only when the user confirmed, because cancelling leaves the method above.
            BereinigeTreeViewDateien()

            ' Removing a root folder leaves no parent to move to, so _klicked_NodeID keeps the
            ' removed node's Id.
            If ParentNode_beforedelete IsNot Nothing Then
                TreeListGARRIBEXEdit.BeginUpdate()
                TreeListGARRIBEXEdit.SetFocusedNode(ParentNode_beforedelete)
                TreeListGARRIBEXEdit.SelectNode(ParentNode_beforedelete)
                TreeListGARRIBEXEdit.EndUpdate()
                ' Moves the stored click to the parent so that setMenue below looks up a node that
                ' still exists.
                _klicked_NodeID = ParentNode_beforedelete.Id
                setMenue()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the clicked node and its subtree once istLoeschbar allows it. Several collected IDs
    ''' lead to one confirmation showing the count and one delete with a comma list, such as
    ''' "12,13,14". A single ID is first checked for write protection. Cleanup and a full reload
    ''' follow in every case, including when the user cancels.
    ''' </summary>
    Sub Dateilöschen()
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)

        Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
        TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)
        Dim sql As String = String.Empty
        Dim nodeIDs = String.Empty

        If myNodesOperation.istLoeschbar = False Then
            MsgBox("Mindestens ein Knotenpunkt ist nicht löschbar!")
            Exit Sub
        End If

        ' if more than 1 item has to be removed
        If nodeIDsToDelete.Count > 1 Then
            Dim artwork As MsgBoxResult = MsgBox("Möchte Sie wirklich " & nodeIDsToDelete.Count.ToString & " Knotenpunkte löschen?", MsgBoxStyle.OkCancel, "Löschen - Betätigung")
            If artwork = MsgBoxResult.Ok Then
                For Each i As Integer In nodeIDsToDelete
                    nodeIDs = nodeIDs & i.ToString & ","
                Next
                ' One DELETE removes every collected row; node.Remove then drops the subtree from
                ' the TreeList.
                loescheTreeViewNodeByIDList(nodeIDs.TrimEnd({","c}))
                node.Remove()
            End If
        Else
            If CType(node.GetValue(colistSchreibgeschuetzt), Boolean) Then
                MsgBox("Datei ist schreibgeschützt und kann nicht gelöscht werden.")
                Exit Sub
            End If
            Dim artwork As MsgBoxResult = MsgBox("Möchte Sie wirklich " & node.GetValue("Titel").ToString & " löschen?", MsgBoxStyle.OkCancel, "Löschen - Betätigung")
            If artwork = MsgBoxResult.Ok Then
                loescheTreeViewNodeByIDList(nodeIDsToDelete.Item(0))
                node.Remove()
            End If
        End If

        BereinigeTreeViewDateien()
        RefreshTreeList()
    End Sub
    Private Sub BarButtonItemRowEdit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemRowEdit.ItemClick

        DateiZeileBearbeiten()

    End Sub

    Private Sub BarButtonItemLöschen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemLöschen.ItemClick

        Dateilöschen()

    End Sub


    ''' <summary>
    ''' Maintains the pairs of user and file in UserBearbeiter. BenutzerID "0", the Tag of the
    ''' "Zuordnung löschen" entry, removes every user from the file. Any other ID is toggled: an
    ''' existing pair is deleted and a missing pair is inserted. With a multi-selection, only
    ''' inserts are carried out.
    ''' </summary>
    Private Sub UpdateDB_Bearbeiter(AH_ID As String, BenutzerID As String, istMehrfachauswahl As Boolean)

        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)

            ' BenutzerID is a string here; VB compares it with 0 numerically, so the Tag values
            ' "0" and 0 both take this branch.
            If BenutzerID = 0 Then
                Using comm As New SqlClient.SqlCommand("Delete from UserBearbeiter where  AH_ID = @AH_ID")
                    comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                    comm.Connection = conn
                    Try
                        conn.Open()
                        ' With a multi-selection the connection is still opened, but the delete is
                        ' skipped.
                        If Not istMehrfachauswahl Then
                            comm.ExecuteNonQuery()
                        End If

                    Catch ex As Exception
                        MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                    Finally
                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                    End Try


                End Using

            Else
                Using comm As New SqlClient.SqlCommand("Select count(Benutzer_ID) from UserBearbeiter where Benutzer_ID=@Benutzer_ID and AH_ID=@AH_ID")
                    Using comm2 As New SqlClient.SqlCommand("Insert into  UserBearbeiter(Benutzer_ID, AH_ID) Values (@Benutzer_ID,@AH_ID)")
                        Using comm3 As New SqlClient.SqlCommand("Delete from UserBearbeiter where Benutzer_ID = @Benutzer_ID and AH_ID = @AH_ID")
                            comm.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm2.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm2.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm3.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm3.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm.Connection = conn
                            comm3.Connection = conn
                            comm2.Connection = conn
                            Try
                                conn.Open()
                                ' Example: if user 4 is already assigned to file 17, a
                                ' single-selection click deletes the pair and the next click
                                ' inserts it again. With a multi-selection the pair simply stays.
                                If Convert.ToInt32(comm.ExecuteScalar()) > 0 Then
                                    If Not istMehrfachauswahl Then
                                        comm3.ExecuteNonQuery()
                                    End If
                                Else
                                    comm2.ExecuteNonQuery()
                                End If

                            Catch ex As Exception
                                MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                            Finally
                                If conn.State = ConnectionState.Open Then
                                    conn.Close()
                                End If
                            End Try


                        End Using
                    End Using
                End Using
            End If

        End Using

    End Sub

    ''' <summary>
    ''' Writes the same interval to Arbeitshilfen and Arbeitshilfen_Edit_Arbeitsplatz, both keyed by
    ''' ID_ORGINAL, and to TreeviewDateien, keyed by ID. Every statement runs only for a single
    ''' selection, so a multi-selection writes nothing here. The connection is opened before any Try
    ''' block, so a failure to open reaches the caller; each statement catches its own errors, and a
    ''' failed one does not stop the others.
    ''' </summary>
    Private Sub UpdateDB_Wierdeaufnahme(AH_ID As String, Intervall As Integer, istMehrfachauswahl As Boolean)

        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)
            conn.Open()
            Using comm As New SqlClient.SqlCommand("Update Arbeitshilfen set [Intervall] = @Intervall where  ID_ORGINAL = @AH_ID")
                comm.Parameters.AddWithValue("@Intervall", Intervall)
                comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                comm.Connection = conn
                Try
                    If Not istMehrfachauswahl Then
                        comm.ExecuteNonQuery()
                    End If

                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                End Try
            End Using
            Using comm As New SqlClient.SqlCommand("Update [Arbeitshilfen_Edit_Arbeitsplatz] set [Intervall] = @Intervall where  ID_ORGINAL = @AH_ID")
                comm.Parameters.AddWithValue("@Intervall", Intervall)
                comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                comm.Connection = conn
                Try
                    If Not istMehrfachauswahl Then
                        comm.ExecuteNonQuery()
                    End If

                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                End Try
            End Using

            ' WiederauflageTage gets the month count as well, and refreshUser reads that column to
            ' tick the matching menu entry: 3 ticks "3 Monate".
            Using comm As New SqlClient.SqlCommand("Update  [TreeviewDateien] set [Intervall] = @Intervall, [WiederauflageTage] = @Intervall  where  ID = @AH_ID")
                comm.Parameters.AddWithValue("@Intervall", Intervall)
                comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                comm.Connection = conn
                Try
                    If Not istMehrfachauswahl Then
                        comm.ExecuteNonQuery()
                    End If

                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                End Try
            End Using
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If

        End Using

    End Sub

    ''' <summary>
    ''' BenutzerID has the same meaning as in UpdateDB_Bearbeiter. With a multi-selection, pairs are
    ''' likewise only added, never removed.
    ''' </summary>
    Private Sub UpdateDB_Kontrolle(AH_ID As String, BenutzerID As String, istMehrfachauswahl As Boolean)
        ' konstring
        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)


            ' 3 sql`s

            If BenutzerID = 0 Then
                ' Same rule as in UpdateDB_Bearbeiter: the delete for all users runs only for a
                ' single selection, though the connection is opened anyway.
                Using comm As New SqlClient.SqlCommand("Delete from UserKontrolle where  AH_ID = @AH_ID")
                    comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                    comm.Connection = conn
                    Try
                        conn.Open()
                        If Not istMehrfachauswahl Then
                            comm.ExecuteNonQuery()
                        End If

                    Catch ex As Exception
                        MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                    Finally
                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                    End Try
                End Using
            Else
                Using comm As New SqlClient.SqlCommand("Select count(Benutzer_ID) from UserKontrolle where Benutzer_ID=@Benutzer_ID and AH_ID=@AH_ID")
                    Using comm2 As New SqlClient.SqlCommand("Insert into  UserKontrolle(Benutzer_ID, AH_ID) Values (@Benutzer_ID,@AH_ID)")
                        Using comm3 As New SqlClient.SqlCommand("Delete from UserKontrolle where Benutzer_ID = @Benutzer_ID and AH_ID = @AH_ID")
                            comm.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm2.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm2.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm3.Parameters.AddWithValue("@Benutzer_ID", BenutzerID)
                            comm3.Parameters.AddWithValue("@AH_ID", AH_ID)
                            comm.Connection = conn
                            comm3.Connection = conn
                            comm2.Connection = conn
                            Try
                                conn.Open()
                                ' The toggle works like the editor case: an existing pair is
                                ' removed on a single selection, and a missing pair is always
                                ' inserted.
                                If Convert.ToInt32(comm.ExecuteScalar()) > 0 Then
                                    If Not istMehrfachauswahl Then
                                        comm3.ExecuteNonQuery()
                                    End If
                                Else
                                    comm2.ExecuteNonQuery()
                                End If
                            Catch ex As Exception
                                MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                            Finally
                                If conn.State = ConnectionState.Open Then
                                    conn.Close()
                                End If
                            End Try
                        End Using
                    End Using
                End Using
            End If

        End Using
    End Sub


    ''' <summary>
    ''' Sets the visibility flag on the Treeview rows and on the three dependent tables, using the
    ''' comma list DB_ID in each IN clause. Convert.ToInt32 turns the Boolean into 1 or 0. Each
    ''' statement opens and closes the same connection in its own Try block, so one failure shows a
    ''' message and the rest still run.
    ''' </summary>
    Private Sub UpdateDB_SetVisibilityNodeByList(DB_ID As String, makeitVisible As Boolean)
        ' konstring
        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)

            ' The ID list is placed into the statement as text, so callers must pass only
            ' comma-separated integers.
            Using comm As New SqlClient.SqlCommand(String.Format("Update TreeView set istSichtbar = {0} where ID in({1})", Convert.ToInt32(makeitVisible), DB_ID))
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
            ' The dependent tables match on RefParentID (TreeViewIxleRen, AnlageA) or on RefID
            ' (AnlageB) rather than on ID.
            Using comm As New SqlClient.SqlCommand(String.Format("Update TreeViewIxleRen set [Sichtbar] = {0} where [RefParentID] in({1})", Convert.ToInt32(makeitVisible), DB_ID))
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
            Using comm As New SqlClient.SqlCommand(String.Format("Update TreeViewIxleRenAnlageA set [Sichtbar] = {0} where [RefParentID] in({1})", Convert.ToInt32(makeitVisible), DB_ID))
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using

            Using comm As New SqlClient.SqlCommand(String.Format("Update TreeViewIxleRenAnlageB set [Sichtbar] = {0} where [RefID] in({1})", Convert.ToInt32(makeitVisible), DB_ID))
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using

        End Using
    End Sub

    ''' <summary>
    ''' Deletes the TreeViewDateien rows that no Treeview row references through ArbeitshilfeID;
    ''' both delete paths call it after removing tree rows. If the subquery returns any NULL, NOT IN
    ''' matches nothing and no row is deleted.
    ''' </summary>
    Private Sub BereinigeTreeViewDateien()
        ' konstring
        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)

            Using comm As New SqlClient.SqlCommand("Delete from TreeViewDateien where ID not in (select Treeview.ArbeitshilfeID from Treeview)")
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Löschen der GARRIBEX Datei (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub
    ''' <summary>
    ''' Deletes Treeview rows whose ID is in DB_ID, which can be a single number or a comma list
    ''' such as "12,13". Errors are shown as a message box and are not passed to the caller.
    ''' </summary>
    Private Sub loescheTreeViewNodeByIDList(DB_ID As String)

        ' konstring
        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        Using conn As New SqlClient.SqlConnection(constring)
            Using comm As New SqlClient.SqlCommand(String.Format("Delete from TreeView where ID in({0})", DB_ID))
                comm.Connection = conn
                Try
                    conn.Open()
                    comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Löschen der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The state image index is taken from the numeric ListimageUrl field. The auto-filter row
    ''' carries no data, and a DBNull value leaves the default image.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_GetStateImage(sender As Object, e As GetStateImageEventArgs) Handles TreeListGARRIBEXEdit.GetStateImage

        If TreeListGARRIBEXEdit.IsAutoFilterNode(e.Node) Then
            Exit Sub
        End If
        If IsDBNull(e.Node.GetValue("ListimageUrl")) Then
            Exit Sub
        End If
        e.NodeImageIndex = Convert.ToInt32(e.Node.GetValue("ListimageUrl"))
    End Sub

    ''' <summary>
    ''' Custom-paints three columns. Version shows "major.minor", left blank when both parts are 0
    ''' or empty. Dateiname is not painted here; instead it adds a suffix to the title once. Titel
    ''' gets a visibility icon drawn in front of its text. Every other column keeps the default
    ''' painting.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TreeListGARRIBEXEdit.CustomDrawNodeCell

        If e.Column.FieldName <> "Titel" And e.Column.FieldName <> "Version" And e.Column.FieldName <> "Dateiname" Then Exit Sub


        If e.Column.FieldName = "Version" Then

            Dim VersionUp As String = e.Node.GetValue("VersionUp").ToString
            Dim VersionLo As String = e.Node.GetValue("VersionLo").ToString

            Dim txt As String = String.Empty

            ' Missing parts count as 0: VersionUp "2" and VersionLo "" give "2.0", while two empty
            ' or zero parts give an empty cell.
            If VersionUp.Length = 0 Then VersionUp = "0"
            If VersionLo.Length = 0 Then VersionLo = "0"

            If VersionLo = "0" And VersionUp = "0" Then
                txt = ""
            Else
                txt = VersionUp & "." & VersionLo
            End If


            e.CellText = txt
            Dim nodeRect As Rectangle = New Rectangle(e.Bounds.Left, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)

            ' e.Handled stops the TreeList from painting its own text over the composed version.
            e.Appearance.DrawString(e.Cache, e.CellText, nodeRect)
            e.Handled = True
        ElseIf e.Column.FieldName = "Dateiname" Then

            Dim Art As String = e.Node.GetValue("Art").ToString
            Dim Titel As String = e.Node.GetValue("Titel").ToString
            ' InStr is 1-based and returns 0 when the text is not found. For "Plan (AH)" it
            ' returns 5, so a title that already carries a suffix is left alone and the suffix is
            ' never added twice.
            Dim indexOfAH As Integer = InStr(Titel, " (AH)")
            Dim indexOfRE As Integer = InStr(Titel, " (RE)")

            If indexOfAH > 1 Or (indexOfRE > 1) Then
                Exit Sub
            End If

            ' Art is a string compared with numbers, so VB converts it: "1" adds " (RE)" and "0"
            ' adds " (AH)"; any other value leaves the title unchanged.
            Select Case Art
                Case 1
                    e.Node.SetValue("Titel", New String(Titel & " (RE)"))
                Case 0
                    e.Node.SetValue("Titel", New String(Titel & " (AH)"))
            End Select
        Else


            ' istSichtbar, which the hide and show actions set to 0 or 1, doubles as the index
            ' into ImageCollection2. A negative value falls back to the default painting.
            Dim index As Int16 = Convert.ToInt16(e.Node.GetValue("istSichtbar"))
            If index < 0 Then
                Exit Sub
            End If

            e.Appearance.DrawBackground(e.Cache, e.Bounds)


            ' The 16×16 icon is placed 10 px in and 14 px down; with the 45 px row height set in
            ' Load, this puts it inside the row.
            e.Graphics.DrawImage(ImageCollection2.Images.Item(index), New Rectangle(New Point(e.Bounds.Location.X + 10, e.Bounds.Location.Y + 14), New System.Drawing.Size(16, 16)))


            ' The text starts 35 px in so it clears the icon, and 50 px are taken off the width to
            ' keep the right edge clear.
            Dim nodeRect As Rectangle = New Rectangle(e.Bounds.Left + 35, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)

            e.Appearance.DrawString(e.Cache, e.CellText, nodeRect)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The select image also follows istSichtbar, so the node icon shows the visibility state
    ''' whether or not the row is selected.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeListGARRIBEXEdit.GetSelectImage
        If TreeListGARRIBEXEdit.IsAutoFilterNode(e.Node) Then
            Exit Sub
        End If
        e.NodeImageIndex = e.Node.GetValue("istSichtbar")
    End Sub

    ''' <summary>
    ''' Sorts titles by their numbering. Each dot-separated part becomes an 8-digit zero-padded
    ''' number when numeric, or eleven zeros followed by the text when not; the joined keys are then
    ''' compared as strings. "1.9" becomes "0000000100000009" and "1.10" becomes "0000000100000010",
    ''' so 1.9 sorts before 1.10, where plain text order would put it after. Only a column whose
    ''' caption is "Titel" is handled, and any exception leaves e.Result untouched.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_CustomColumnSort(sender As Object, e As CustomColumnSortEventArgs) Handles TreeListGARRIBEXEdit.CustomColumnSort
        If e.Column.Caption <> "Titel" Then Exit Sub

        Dim valofnode As String
        Dim valofnode2 As String
        Try

            Dim str1 As String = e.NodeValue1.ToString.Split(".")(0)
            Dim str2 As String = e.NodeValue2.ToString.Split(".")(0)

            Dim l1 As Integer = e.NodeValue1.ToString.Split(".").Count
            Dim l2 As Integer = e.NodeValue2.ToString.Split(".").Count

            If l1 > 0 Then
                For i As Integer = 0 To l1 - 1
                    If IsNumeric(e.NodeValue1.ToString.Split(".")(i)) Then
                        valofnode += CInt(e.NodeValue1.ToString.Split(".")(i)).ToString("D8")
                    Else
                        valofnode += "00000000000" & e.NodeValue1.ToString.Split(".")(i).ToString
                    End If
                Next
            Else
                valofnode = "00000000000" & e.NodeValue1.ToString
            End If

            If l2 > 0 Then
                For i As Integer = 0 To l2 - 1
                    If IsNumeric(e.NodeValue2.ToString.Split(".")(i)) Then
                        valofnode2 += CInt(e.NodeValue2.ToString.Split(".")(i)).ToString("D8")
                    Else
                        valofnode2 += "00000000000" & e.NodeValue2.ToString.Split(".")(i).ToString
                    End If
                Next
            Else
                valofnode2 = "00000000000" & e.NodeValue2.ToString
            End If

            Debug.Print(valofnode)

            e.Result = valofnode.CompareTo(valofnode2)
        Catch

        End Try

    End Sub

    Private Sub BarButtonItemVISIBLE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemVISIBLE.ItemClick
        ZeileAktivieren()
    End Sub

    Private Sub Arbeitshilfe_anlegen()

    End Sub

    ''' <summary>
    ''' Removes the current working copy (ID_EDIT = 0) of the files behind the given Treeview IDs,
    ''' then their editor and reviewer assignments. Every matching ID is read and passed on; with
    ''' no match, nothing is passed on. If
    ''' löscheArbeitshilfe throws, the two deletes after it are skipped.
    ''' </summary>
    Private Sub loescheAktuelleDateien(IDS As String)

        ' konstring
        Dim constring As String = Settings.Default.IXLEREN_ConnectionString
        ' The IDs are read into a list and the reader is closed before löscheArbeitshilfe and the
        ' two deletes run. One connection without MARS allows only one open reader at a time.
        Using conn As New SqlClient.SqlConnection(constring)

            ' The subqueries name the IXLEREN database explicitly, whatever catalog the
            ' connection string selects.
            Using comm As New SqlClient.SqlCommand(String.Format("select ID from Arbeitshilfen where ID_EDIT = 0 AND ID_ORGINAL in (SELECT ArbeitshilfeID FROM [IXLEREN].[dbo].[Treeview] where ID in ({0}) and ArbeitshilfeID <>0)", IDS))
                Using comm1 As New SqlClient.SqlCommand(String.Format("Delete from UserBearbeiter where  AH_ID in (SELECT ArbeitshilfeID FROM [IXLEREN].[dbo].[Treeview] where ID in ({0}) and ArbeitshilfeID <>0)", IDS))
                    Using comm2 As New SqlClient.SqlCommand(String.Format("Delete from UserKontrolle where  AH_ID in (SELECT ArbeitshilfeID FROM [IXLEREN].[dbo].[Treeview] where ID in ({0}) and ArbeitshilfeID <>0)", IDS))

                        comm1.Connection = conn
                        comm2.Connection = conn
                        comm.Connection = conn
                        Try
                            conn.Open()
                            Dim IDTs As New List(Of Integer)
                            Using reader As SqlClient.SqlDataReader = comm.ExecuteReader()
                                While reader.Read()
                                    IDTs.Add(Convert.ToInt32(reader(0)))
                                End While
                            End Using
                            For Each IDT As Integer In IDTs
                                Arbeitshilfe.löscheArbeitshilfe(IDT)
                            Next

                            comm1.ExecuteNonQuery()
                            comm2.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Fehler beim Loschen der Datei aus der aktuelen Bearbeitung (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                        Finally
                            If conn.State = ConnectionState.Open Then
                                conn.Close()
                            End If
                        End Try


                    End Using
                End Using
            End Using
        End Using
    End Sub

    Private Sub BarButtonItemUNVISIBLE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemUNVISIBLE.ItemClick

        ZeileDektivieren()

    End Sub

    ''' <summary>
    ''' Opens the file dialog in new mode with the clicked node as parent. On FireOk, a child is
    ''' appended with every field the dialog returns, plus Handbuch_Id and Jahr from the parent.
    ''' istSichtbar is set to 1 and istSchreibgeschuetzt to 0. It matches VorlageNeuEinspielen
    ''' except for the dialog's third constructor argument.
    ''' </summary>
    Sub NeueDateiImportieren()

        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        Dim AcdNewNode As New frmEditBaumDateiNeu(node, True, False)
        Dim schaden As New ShaddowForm(AcdNewNode, frmStart.Size, Me.Location()) ' Shadow your Form
        schaden.ShowDialog()

        If AcdNewNode.FireOk Then

            Dim Handbuch_Id As Integer = CType(node.GetValue("Handbuch_Id"), Integer)
            Dim Jahr As Integer = CType(node.GetValue("Jahr"), Integer)
            Dim newnode As DevExpress.XtraTreeList.Nodes.TreeListNode = TreeListGARRIBEXEdit.AppendNode(New Object() {AcdNewNode.newNodeTextID}, node)

            newnode.SetValue("Titel", AcdNewNode.newNodeText)
            newnode.SetValue("Handbuch_Id", Handbuch_Id)
            newnode.SetValue("Tooltip", "")
            newnode.SetValue("ListimageUrl", AcdNewNode.newNodeListImageUrl)
            newnode.SetValue("Jahr", Jahr)
            newnode.SetValue("ArbeitshilfeID", AcdNewNode.newNodeFiletID)
            newnode.SetValue("istSichtbar", 1)
            newnode.SetValue("istSchreibgeschuetzt", 0)
            newnode.SetValue("WiederauflageTage", AcdNewNode.newNodeTage.ToString)
            newnode.SetValue("Dateiname", AcdNewNode.newNodeDateiname)
            newnode.SetValue("Kommentar", AcdNewNode.newnodeKommentar)
            newnode.SetValue("WiederauflageVerpflichtend", AcdNewNode.newNodeistWiederauflage)
            newnode.SetValue("VersionUp", AcdNewNode.newNodeVersionMajor)
            newnode.SetValue("VersionLo", AcdNewNode.newNodeVersionMinor)
            newnode.SetValue("Art", AcdNewNode.newnodeArt)
            TreeListGARRIBEXEdit.SetNodeIndex(newnode, node.Id)
        End If
    End Sub
    Private Sub BarButtonItemNewFile_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemNewFile.ItemClick

        NeueDateiImportieren()


    End Sub


    ''' <summary>
    ''' When a node is dropped with the Move effect, the dragged node's ParentID in the Treeview
    ''' table is set to the ID field of the node under the pointer. Dropping on empty space, or
    ''' dragging a write-protected node, sets the effect to None and writes nothing. Errors from the
    ''' update are caught and ignored.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_DragDrop(sender As Object, e As DragEventArgs) Handles TreeListGARRIBEXEdit.DragDrop

        ' Source and Destination NodeslevelInfos
        Dim DragInfo_Node As TreeListNode = TryCast(e.Data.GetData(GetType(TreeListNode)), TreeListNode)
        ' The drop position comes from the current mouse position, converted to client
        ' coordinates, rather than from the event arguments.
        Dim DropInfo_Node As TreeListHitInfo = TreeListGARRIBEXEdit.CalcHitInfo(TreeListGARRIBEXEdit.PointToClient(Control.MousePosition))

        ' Update the ParentID in Treelist and Database'
        If e.Effect = DragDropEffects.Move AndAlso e.Data.GetDataPresent(GetType(TreeListNode)) Then

            If DropInfo_Node.Node Is Nothing OrElse DragInfo_Node.GetValue("istSchreibgeschuetzt") = True Then
                e.Effect = DragDropEffects.None
                Exit Sub
            Else
                Dim DragInfo_nodeID As Integer = CType(DragInfo_Node.GetValue(ID), Integer)
                Dim DropInfo_nodeID As Integer = CType(DropInfo_Node.Node.GetValue(ID), Integer)
                ' Update Treelist
                Dim sqlquery = "Update [TreeView] Set ParentID = @1 where ID=@2"
                ' konstring
                Dim constring As String = Settings.Default.IXLEREN_ConnectionString
                Using conn1 As New SqlClient.SqlConnection(constring)
                    Using cmd1 As New SqlClient.SqlCommand(sqlquery, conn1)
                        cmd1.Parameters.Clear()
                        cmd1.Parameters.Add("@1", SqlDbType.Int).Value = DropInfo_nodeID
                        cmd1.Parameters.Add("@2", SqlDbType.Int).Value = DragInfo_nodeID
                        conn1.Open()
                        Try
                            cmd1.ExecuteNonQuery()
                        Catch ex As Exception

                        End Try
                        conn1.Close()
                    End Using
                End Using
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the double-clicked file in a viewer chosen by extension. DOC and DOCX open in FrmWord,
    ''' XLS and XLSX in FrmExcel, and PDF in FrmPDF; other extensions, folders (ArbeitshilfeID 0)
    ''' and clicks on empty space open nothing. The parent's ID field is passed along, or 0 for a
    ''' root node.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_DoubleClick(sender As Object, e As EventArgs) Handles TreeListGARRIBEXEdit.DoubleClick

        Dim GARRIBEX_List As TreeList = TryCast(sender, TreeList)
        'get Mouseposition
        Dim TreeListHitInfo As TreeListHitInfo = GARRIBEX_List.CalcHitInfo(GARRIBEX_List.PointToClient(Control.MousePosition))
        Dim myIDArbeitshilfe As Integer = 0
        Dim myIDQA As Integer = 0
        Dim myDateiname As String = String.Empty

        ' Selected Node
        If TreeListHitInfo.Node IsNot Nothing Then
            myIDArbeitshilfe = Convert.ToInt32(TreeListHitInfo.Node.GetValue("ArbeitshilfeID"))
            If TreeListHitInfo.Node.ParentNode IsNot Nothing Then
                myIDQA = Convert.ToInt32(TreeListHitInfo.Node.ParentNode.GetValue(ID))
            End If
            myDateiname = Convert.ToString(TreeListHitInfo.Node.GetValue("Dateiname"))
        End If

        ' If Node not empty
        If myIDArbeitshilfe > 0 Then
            Dim _Artbeitshilfe As New Arbeitshilfe(myIDArbeitshilfe, myIDQA, myDateiname, "")
            Dim newFrmEdit

            If _Artbeitshilfe.DateiEndung.ToUpper = "DOCX" Or _Artbeitshilfe.DateiEndung.ToUpper = "DOC" Then
                newFrmEdit = New FrmWord(_Artbeitshilfe, True)
            ElseIf _Artbeitshilfe.DateiEndung.ToUpper = "XLSX" Or _Artbeitshilfe.DateiEndung.ToUpper = "XLS" Then
                newFrmEdit = New FrmExcel(_Artbeitshilfe, True)
            ElseIf _Artbeitshilfe.DateiEndung.ToUpper = "PDF" Then
                newFrmEdit = New FrmPDF(_Artbeitshilfe, True)
            Else
                Exit Sub
            End If

            newFrmEdit.Show()
        End If
    End Sub

    ''' <summary>
    ''' Only a PDF path is started through Process.Start, which uses the shell's file association.
    ''' Word, Excel and unknown extensions return without opening anything.
    ''' </summary>
    Private Sub öffneDatei(DateinamePath As String)

        Dim EndungWDatei As String = System.IO.Path.GetExtension(DateinamePath)

        'PDF
        Select Case EndungWDatei.ToLower
            Case ".doc", ".docx"
                'open Word
                Exit Sub
            Case ".xls", ".xlsx"

                Exit Sub
            Case ".pdf"
                Dim MyProcess As Process
                Dim FileToPreview As String = DateinamePath
                MyProcess = Process.Start(FileToPreview)

            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' For a multi-selection, hides the five single-node commands, named by their item names, and
    ''' shows every other button link. For a single selection, every button link is shown. Links
    ''' that are not BarButtonItemLink, such as submenu links, are left untouched.
    ''' </summary>
    Private Sub ItemVisible(ByRef mypopupmenu As PopupMenu, istMehrfachauswahl As Boolean)


        For Each B As BarButtonItemLink In mypopupmenu.ItemLinks.OfType(Of BarButtonItemLink)

            If istMehrfachauswahl Then
                Select Case B.Item.Name
                    Case "BarButtonItemNewFolder", "BarButtonItemBearbeiten",
                        "BarButtonItemLöschen", "BarButtonItemNewFile", "BarButtonItemOpen"
                        B.Visible = False
                        Continue For
                    Case Else
                        B.Visible = True
                End Select
            Else
                B.Visible = True
            End If
        Next
    End Sub

    Sub refreshIntervall()

    End Sub

    ''' <summary>
    ''' Rebuilds the three assignment submenus from scratch on every call. The old items are removed
    ''' and disposed, then one entry per user from the Benutzer table goes into each of the first
    ''' two submenus, and the three fixed interval entries go into the third. For a single
    ''' selection, the entries are ticked from the clicked node's KONTROLLE, BEARBEITER and
    ''' WiederauflageTage values. A root node leaves every entry unticked.
    ''' </summary>
    Sub refreshUser()

        Dim istMehrfachauswahl As Boolean = TreeListGARRIBEXEdit.Selection.Count > 1

        Dim SubkeinBearbeiterSetzten As Boolean = False
        ' Bearbeitung zuweisen an
        ' Holt alle Namen von der Datenbank
        BarManager1.ForceInitialize()
        For Each subItem As BarSubItem In {BarSubItem1, BarSubItem2, BarSubItem3}
            ' ToList takes a snapshot first, because removing and disposing the items changes the
            ' link collection while the loop runs.
            For Each link As BarItemLink In subItem.ItemLinks.Cast(Of BarItemLink)().ToList()
                Dim altesItem As BarItem = link.Item
                BarManager1.Items.Remove(altesItem)
                altesItem.Dispose()
            Next
        Next
        BarSubItem1.ClearLinks()
        BarSubItem2.ClearLinks()
        BarSubItem3.ClearLinks()

        Dim WierderAufnahme As Integer
        Dim Arrstr2() As String
        Dim Arrstr() As String

        Dim BarSubItem11 As BarSubItem = BarSubItem1
        Dim BarSubItem22 As BarSubItem = BarSubItem2
        Dim BarSubItem33 As BarSubItem = BarSubItem3


        Dim _BarSubItem1 As DevExpress.XtraBars.BarSubItem = BarSubItem11
        Dim _BarSubItem2 As DevExpress.XtraBars.BarSubItem = BarSubItem22
        Dim _BarSubItem3 As DevExpress.XtraBars.BarSubItem = BarSubItem33


        ' Auslesen der vorhandenen Zuweisungen
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        If node.ParentNode IsNot Nothing Then
            Dim strBEARBEITER As String = node.GetValue("BEARBEITER").ToString()
            Dim strKONTROLLE As String = node.GetValue("KONTROLLE").ToString()

            ' An empty value becomes 0. A value such as 30 matches none of the 1, 3 or 6 entries,
            ' so no interval is ticked.
            WierderAufnahme = If(node.GetValue("WiederauflageTage").ToString() = "", 0, CType(node.GetValue("WiederauflageTage").ToString(), Integer))

            ' Despite the variable names, Arrstr (from KONTROLLE) ticks the BarSubItem1 entries,
            ' which call myexit_ItemClick and write UserKontrolle. Arrstr2 (from BEARBEITER) ticks
            ' the BarSubItem2 entries, which call myexit2_ItemClick and write UserBearbeiter. A
            ' list such as "AB, CD" is split and each part trimmed before it is compared with a
            ' short name.
            Arrstr = strKONTROLLE.Split(",")
            Arrstr2 = strBEARBEITER.Split(",")
        Else
            SubkeinBearbeiterSetzten = True
        End If

        ' leere BarChekbox
        Dim myBarCheckBearbeitung As BarCheckItem = Nothing

        Dim myBarCheckKontrolle As BarCheckItem = Nothing
        Dim myIntervall As BarCheckItem = Nothing
        ' The "Zuordnung löschen" entry appears only for a multi-selection or a node with
        ' children, which are the cases that cover more than one file.
        If istMehrfachauswahl Or node.HasChildren Then
            myBarCheckBearbeitung = New BarCheckItem(BarManager1) With {
                            .Caption = "Zuordnung löschen"
                        }
            If Not istMehrfachauswahl Then
                myBarCheckBearbeitung.Checked = False
            End If
            myBarCheckBearbeitung.ImageIndex = 0
            myBarCheckBearbeitung.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
            ' Tag 0 sends the click into the branch of UpdateDB_Bearbeiter and UpdateDB_Kontrolle
            ' that removes all users.
            myBarCheckBearbeitung.Tag = 0
            BarManager1.Items.Add(myBarCheckBearbeitung)
            _BarSubItem1.ItemLinks.Add(myBarCheckBearbeitung)
            AddHandler myBarCheckBearbeitung.ItemClick, AddressOf myexit_ItemClick

            myBarCheckKontrolle = New BarCheckItem(BarManager1) With {
                            .Caption = "Zuordnung löschen"
                        }
            If Not istMehrfachauswahl Then
                myBarCheckKontrolle.Checked = False
            End If
            myBarCheckKontrolle.ImageIndex = 0
            myBarCheckKontrolle.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
            myBarCheckKontrolle.Tag = 0
            BarManager1.Items.Add(myBarCheckKontrolle)
            _BarSubItem2.ItemLinks.Add(myBarCheckKontrolle)

            AddHandler myBarCheckKontrolle.ItemClick, AddressOf myexit2_ItemClick


        End If

        Dim constring As String = Settings.Default.IXLEREN_ConnectionString

        Dim SQLstring As String = "Select [kuerzel],[ID] from Benutzer"
        Try
            Using conn As New SqlClient.SqlConnection(constring)
                conn.Open()
                Using cmd As New SqlClient.SqlCommand(SQLstring, conn)
                    Dim myReader As SqlClient.SqlDataReader
                    myReader = cmd.ExecuteReader()
                    If myReader.HasRows Then

                        While myReader.Read
                            myBarCheckBearbeitung = New BarCheckItem(BarManager1) With {
                            .Caption = myReader.GetString(0)
                        }
                            If Not istMehrfachauswahl Then
                                If Arrstr IsNot Nothing Then
                                    For i = 0 To Arrstr.Count - 1
                                        If Arrstr(i).Trim = myBarCheckBearbeitung.Caption Then
                                            myBarCheckBearbeitung.Checked = True
                                        End If
                                    Next
                                End If
                            End If
                            myBarCheckBearbeitung.ImageIndex = 0
                            myBarCheckBearbeitung.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
                            ' The user ID, stored as a string in Tag, is what the click handlers
                            ' pass on as BenutzerID.
                            myBarCheckBearbeitung.Tag = myReader.GetInt32(1).ToString
                            BarManager1.Items.Add(myBarCheckBearbeitung)
                            _BarSubItem1.ItemLinks.Add(myBarCheckBearbeitung)
                            AddHandler myBarCheckBearbeitung.ItemClick, AddressOf myexit_ItemClick

                            myBarCheckKontrolle = New BarCheckItem(BarManager1) With {
                            .Caption = myReader.GetString(0)
                        }
                            If Not istMehrfachauswahl Then
                                If Arrstr2 IsNot Nothing Then
                                    For i = 0 To Arrstr2.Count - 1
                                        If Arrstr2(i).Trim = myBarCheckKontrolle.Caption Then
                                            myBarCheckKontrolle.Checked = True
                                        End If
                                    Next
                                End If
                            End If
                            myBarCheckKontrolle.ImageIndex = 0
                            myBarCheckKontrolle.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
                            myBarCheckKontrolle.Tag = myReader.GetInt32(1).ToString
                            BarManager1.Items.Add(myBarCheckKontrolle)
                            _BarSubItem2.ItemLinks.Add(myBarCheckKontrolle)
                            AddHandler myBarCheckKontrolle.ItemClick, AddressOf myexit2_ItemClick

                        End While


                    End If
                    myReader.Close()
                End Using
            End Using
            ' The interval entries all carry Tag "0". The month count comes from the handler
            ' attached to each entry (1, 3 or 6), not from the Tag.
            myIntervall = New BarCheckItem(BarManager1) With {
                        .Caption = "1 Monat"
                    }

            myIntervall.Checked = False
            If WierderAufnahme = 1 Then
                myIntervall.Checked = True
            End If

            myIntervall.ImageIndex = 0
            myIntervall.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
            myIntervall.Tag = "0"
            BarManager1.Items.Add(myIntervall)
            _BarSubItem3.ItemLinks.Add(myIntervall)
            AddHandler myIntervall.ItemClick, AddressOf BarButtonItem1_ItemClick


            myIntervall = New BarCheckItem(BarManager1) With {
                        .Caption = "3 Monate"
                    }
            myIntervall.ImageIndex = 0
            myIntervall.Checked = False
            If WierderAufnahme = 3 Then
                myIntervall.Checked = True
            End If
            myIntervall.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
            myIntervall.Tag = "0"
            BarManager1.Items.Add(myIntervall)
            _BarSubItem3.ItemLinks.Add(myIntervall)
            AddHandler myIntervall.ItemClick, AddressOf BarButtonItem2_ItemClick

            myIntervall = New BarCheckItem(BarManager1) With {
                        .Caption = "6 Monate"
                    }
            myIntervall.Checked = False
            If WierderAufnahme = 6 Then
                myIntervall.Checked = True
            End If
            myIntervall.ImageIndex = 0
            myIntervall.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control)
            myIntervall.Tag = "0"

            BarManager1.Items.Add(myIntervall)
            _BarSubItem3.ItemLinks.Add(myIntervall)
            AddHandler myIntervall.ItemClick, AddressOf BarButtonItem3_ItemClick

        Catch ex As Exception
            MsgBox("Fehler beim Benutzer auslesen. Prüfen Sie die Serververbindung")
        End Try
    End Sub

    ''' <summary>
    ''' Sets fonts, a 45 px row height to fit the drawn icon, and read-only rows. treeListViewState
    ''' is created before setMenue runs. setMenue uses the node stored by the constructor and
    ''' requires the parent form to be a frmStart.
    ''' </summary>
    Private Sub UCTCMSEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim fontFamily = New FontFamily("Verdana")
        Dim font = New Font(fontFamily, 9.0F, FontStyle.Bold)
        Dim normalfont = New Font(fontFamily, 9.0F, FontStyle.Regular)

        TreeListGARRIBEXEdit.Appearance.Row.Font = normalfont
        TreeListGARRIBEXEdit.RowHeight = 45

        TreeListGARRIBEXEdit.OptionsBehavior.Editable = False
        TreeListGARRIBEXEdit.OptionsSelection.EnableAppearanceFocusedCell = False

        TreeListGARRIBEXEdit.OptionsView.FocusRectStyle = DrawFocusRectStyle.RowFocus

        treeListViewState = New TreeListViewState(TreeListGARRIBEXEdit)
        setMenue()
    End Sub

    ''' <summary>
    ''' Handles the entries of BarSubItem2. For every file node (non-empty Dateiname) in the subtree
    ''' of each selected node, it applies the clicked user's Tag through UpdateDB_Bearbeiter. It
    ''' then reloads the tree and asks frmStart to refresh its statistics and caption. A click on
    ''' the submenu header itself is ignored.
    ''' </summary>
    Private Sub myexit2_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim istMehrfachauswahl As Boolean = TreeListGARRIBEXEdit.Selection.Count > 1
        Dim bc As DevExpress.XtraBars.BarSubItem = TryCast(e.Item, DevExpress.XtraBars.BarSubItem)

        If bc IsNot Nothing Then
            Exit Sub
        End If

        For Each node As TreeListNode In TreeListGARRIBEXEdit.Selection
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)

            ' for each sub node in the list selected nodeIDsToDelete
            For Each i As Integer In nodeIDsToDelete
                Dim selectedNode As TreeListNode = TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(i.ToString))
                ' File nodes are recognised here by a non-empty Dateiname, whereas other methods
                ' test ArbeitshilfeID.
                If selectedNode.GetValue("Dateiname").ToString.Length > 0 Then
                    UpdateDB_Bearbeiter(selectedNode.GetValue("ArbeitshilfeID").ToString, e.Item.Tag.ToString(), istMehrfachauswahl)
                End If
            Next

        Next
        treeListViewState.SaveState()
        ' Refresh the Treelist
        TreeListGARRIBEXEdit.RefreshDataSource()
        Me.View_TreeviewTableAdapter1.Fill(Me.IxleRenDataSet2.View_Treeview)
        Me.treeListViewState.LoadState()
        frmStart.loadStat()

        frmStart.setAHCaption_Bearbeitung()
    End Sub

    ''' <summary>
    ''' Same pattern as myexit2_ItemClick, but for BarSubItem1 and UserKontrolle, and without the
    ''' frmStart refresh calls.
    ''' </summary>
    Private Sub myexit_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim istMehrfachauswahl As Boolean = TreeListGARRIBEXEdit.Selection.Count > 1
        Dim bc As DevExpress.XtraBars.BarSubItem = TryCast(e.Item, DevExpress.XtraBars.BarSubItem)

        If bc IsNot Nothing Then
            Exit Sub
        End If

        For Each node As TreeListNode In TreeListGARRIBEXEdit.Selection
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)

            ' for each sub node in the list selected nodeIDsToDelete
            For Each i As Integer In nodeIDsToDelete
                Dim selectedNode As TreeListNode = TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(i.ToString))
                If selectedNode.GetValue("Dateiname").ToString.Length > 0 Then
                    UpdateDB_Kontrolle(selectedNode.GetValue("ArbeitshilfeID").ToString, e.Item.Tag.ToString(), istMehrfachauswahl)
                End If
            Next

        Next
        treeListViewState.SaveState()
        ' Refresh the Treelist
        TreeListGARRIBEXEdit.RefreshDataSource()
        Me.View_TreeviewTableAdapter1.Fill(Me.IxleRenDataSet2.View_Treeview)
        Me.treeListViewState.LoadState()
    End Sub
    ''' <summary>
    ''' Bold font is used only for nodes that have children and whose ID field is 0; all other nodes
    ''' keep the row font set in Load.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_NodeCellStyle(sender As Object, e As GetCustomNodeCellStyleEventArgs) Handles TreeListGARRIBEXEdit.NodeCellStyle

        Dim _ID As Integer = CType(e.Node.GetValue(ID), Integer)
        If e.Node.HasChildren And _ID = 0 Then
            If boldFont Is Nothing Then boldFont = New Font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.Font = boldFont
        End If

    End Sub

    ''' <summary>
    ''' Builds an Arbeitshilfe for every file node in GetNodeList, using the node's own ParentID
    ''' field as the parent key. Folders (ArbeitshilfeID 0) are skipped.
    ''' </summary>
    Private Sub BarButtonItemExport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExport.ItemClick
        Dim nl As List(Of TreeListNode)
        nl = TreeListGARRIBEXEdit.GetNodeList()
        For Each n As TreeListNode In nl
            Dim Arbeitshilfe_ID As Integer = CType(n.GetValue("ArbeitshilfeID"), Integer)
            Dim ParentArbeitshilfe_ID As Integer = CType(n.GetValue(PARENT_ID), Integer)
            Dim Dateiname As String = n.GetValue("Dateiname").ToString
            ' Nur die immer eine Datei enthalten
            If Arbeitshilfe_ID <> 0 Then
                Dim _Arbeitshilfe As New Arbeitshilfe(Arbeitshilfe_ID, ParentArbeitshilfe_ID, Dateiname, frmStart.angemeldeterBenutzer)
            End If

        Next


    End Sub
    ''' <summary>
    ''' Opens the clicked file in FrmWord whatever its extension, unlike the double-click handler,
    ''' which chooses the viewer by extension. A missing parent ID value becomes 0.
    ''' </summary>
    Sub DateiÖffnen()
        Dim Arbeitshilfe_ID As Integer = 0
        Dim ParentArbeitshilfe_ID As Integer = 0
        Dim Dateiname As String = String.Empty
        Dim Node As TreeListNode
        Node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        If Node IsNot Nothing Then
            Arbeitshilfe_ID = Convert.ToInt32(Node.GetValue("ArbeitshilfeID"))
        End If
        If Arbeitshilfe_ID > 0 Then
            ParentArbeitshilfe_ID = Convert.ToInt32(If(Node.ParentNode.GetValue(ID) Is Nothing, "0", Node.ParentNode.GetValue(ID)))
            Dateiname = Convert.ToString(Node.GetValue("Dateiname"))
            Dim _Arbeitshilfe_Handbuch As New Arbeitshilfe(Arbeitshilfe_ID, ParentArbeitshilfe_ID, Dateiname, "")
            Dim myfrmWordEdit As New FrmWord(_Arbeitshilfe_Handbuch, True)
            myfrmWordEdit.Show()

        End If
    End Sub
    Private Sub BarButtonItemOpen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemOpen.ItemClick
        DateiÖffnen()

    End Sub


    ''' <summary>
    ''' Same as NeueDateiImportieren, except that the dialog is created with True as its third
    ''' argument; the node is built from the same dialog fields.
    ''' </summary>
    Public Sub VorlageNeuEinspielen()
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        Dim AcdNewNode As New frmEditBaumDateiNeu(node, True, True)
        Dim schaden As New ShaddowForm(AcdNewNode, frmStart.Size, Me.Location()) ' Shadow your Form
        schaden.ShowDialog()

        If AcdNewNode.FireOk Then
            ' ist bereits vorhanden
            Dim Handbuch_Id As Integer = CType(node.GetValue("Handbuch_Id"), Integer)
            Dim Jahr As Integer = CType(node.GetValue("Jahr"), Integer)
            Dim newnode As DevExpress.XtraTreeList.Nodes.TreeListNode = TreeListGARRIBEXEdit.AppendNode(New Object() {AcdNewNode.newNodeTextID}, node)
            newnode.SetValue("Titel", AcdNewNode.newNodeText)
            newnode.SetValue("Handbuch_Id", Handbuch_Id)
            newnode.SetValue("Tooltip", "")
            newnode.SetValue("ListimageUrl", AcdNewNode.newNodeListImageUrl)
            newnode.SetValue("Jahr", Jahr)
            newnode.SetValue("ArbeitshilfeID", AcdNewNode.newNodeFiletID)
            newnode.SetValue("istSichtbar", 1)
            newnode.SetValue("istSchreibgeschuetzt", 0)
            newnode.SetValue("WiederauflageTage", AcdNewNode.newNodeTage.ToString)
            newnode.SetValue("Dateiname", AcdNewNode.newNodeDateiname)
            newnode.SetValue("Kommentar", AcdNewNode.newnodeKommentar)
            newnode.SetValue("WiederauflageVerpflichtend", AcdNewNode.newNodeistWiederauflage)
            newnode.SetValue("VersionUp", AcdNewNode.newNodeVersionMajor)
            newnode.SetValue("VersionLo", AcdNewNode.newNodeVersionMinor)
            newnode.SetValue("Art", AcdNewNode.newnodeArt)
            TreeListGARRIBEXEdit.SetNodeIndex(newnode, node.Id)
        End If
    End Sub
    Private Sub BarButtonItemVorlageNeu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemVorlageNeu.ItemClick
        VorlageNeuEinspielen()
    End Sub

    Private Sub BarButtonItemBearbeitenAP_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemBearbeitenAP.ItemClick
        DateiBearbeiten()
    End Sub

    ''' <summary>
    ''' Loads the clicked file as Arbeitshilfe_Handbuch; the object is constructed even when the ID
    ''' is 0, but only IDs above 0 go on. If the file is in use, OK shows a second notice, and
    ''' Cancel calls UpdateDocinDB_ArbeitshilfenEDIT with ID_Orginal. If it is not in use, FrmWord
    ''' opens with this control passed in and False as its flag.
    ''' </summary>
    Sub DateiBearbeiten()
        ' Öffnen wie Doppelclick  (DateiÖffnen)
        Dim Node As TreeListNode
        Node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        Dim Arbeitshilfe_ID As Integer = 0
        If Node IsNot Nothing Then
            Arbeitshilfe_ID = Convert.ToInt32(Node.GetValue("ArbeitshilfeID"))
        End If
        Dim _Arbeitshilfe_Handbuch As New Arbeitshilfe_Handbuch(Arbeitshilfe_ID, frmStart.angemeldeterBenutzer)

        ' Check if in Bearbeitung
        If Arbeitshilfe_ID > 0 Then
            If _Arbeitshilfe_Handbuch.InBenutzung Then
                If MsgBox("Ursprungsdatei wird gerade verwendet. Es wird eine neue Version der Arbeitshilfe Angelegt.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    MsgBox("Dazei bereits in Benutzung neu Anlegen!")
                Else
                    _Arbeitshilfe_Handbuch.UpdateDocinDB_ArbeitshilfenEDIT(_Arbeitshilfe_Handbuch.ID_Orginal)
                End If
            Else

                Dim myfrmWordEdit As New FrmWord(_Arbeitshilfe_Handbuch, Me, False)
                myfrmWordEdit.Show()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the clicked file to a path the user picks; a folder (ID 0) returns at once. DOC and
    ''' DOCX files get a single matching filter. Any other extension gets four entries, and
    ''' FilterIndex 2, which is 1-based, preselects the Word entry among them. speichereArbeitshilfe
    ''' writes to the chosen path only after OK.
    ''' </summary>
    Sub DateiExportieren()
        Dim Dateiname_strFilePath As String = String.Empty
        Dim Dateiname As String = String.Empty
        Dim id As Integer = 0
        Dim node As TreeListNode

        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        id = CType(node.GetValue(colArbeitshilfeID), Integer)
        If id = 0 Then
            Exit Sub
        End If
        Dim myAH As Arbeitshilfe_Handbuch = New Arbeitshilfe_Handbuch(id, frmStart.angemeldeterBenutzer)

        Using saveFileDialog1 = New SaveFileDialog
            saveFileDialog1.FileName = myAH.Dateiname
            saveFileDialog1.InitialDirectory = "c:\\"

            Select Case myAH.DateiEndung.ToLower
                Case "docx"
                    saveFileDialog1.Filter += "Word Datei (*.docx)|*.docx"
                Case "doc"
                    saveFileDialog1.Filter += "Word Datei (*.doc)|*.doc"
                Case Else
                    saveFileDialog1.Filter = "txt files (*.txt)|*.txt"
                    saveFileDialog1.Filter += "|Word Dateien (*.doc,*.docx)|*.doc;*.docx"
                    saveFileDialog1.Filter += "|Excel Dateien (*.xls,*.xlsx)|*.xls;*.xlsx"
                    saveFileDialog1.Filter += "|PDF Dateien (*.pdf)|*.pdf"
            End Select

            saveFileDialog1.FilterIndex = 2
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            saveFileDialog1.RestoreDirectory = True

            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dateiname_strFilePath = saveFileDialog1.FileName
                myAH.speichereArbeitshilfe(Dateiname_strFilePath)

            End If
        End Using


    End Sub
    Private Sub BarButtonItemExp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExp.ItemClick
        DateiExportieren()
    End Sub

    ''' <summary>
    ''' Enables or disables the host form's commands to match the stored node. A multi-selection
    ''' disables nearly all of them. For a single node, BarButtonItem3 follows write protection, and
    ''' the hide and show buttons follow istSichtbar. File nodes (ArbeitshilfeID of 1 or more)
    ''' enable the file commands, rebuild the submenus and return early. Folders disable the file
    ''' commands, and the root folder also disables template add and import.
    ''' </summary>
    Sub setMenue()
        ' The implicit conversion requires the control's parent form to be a frmStart; any other
        ' parent makes this line throw.
        Dim myfrm As frmStart = Me.ParentForm
        Dim strDateiname As String = String.Empty
        Dim strDateiEndung As String = String.Empty

        Dim node As TreeListNode
        node = TreeListGARRIBEXEdit.FindNodeByID(_klicked_NodeID)
        Dim istMehrfachauswahl As Boolean = TreeListGARRIBEXEdit.Selection.Count > 1

        Dim istSichtbar As Boolean = CType(node.GetValue(colistSichtbar), Boolean)
        If istMehrfachauswahl Then
            myfrm.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Enabled = False

            myfrm.BarButtonItemGARRIBEXVerwaltungOpen.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungEdit.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungListRowEdit.Enabled = False

            myfrm.BarButtonItemGARRIBEXVerwaltungExport.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = False
            myfrm.BarSubItemAPKontrolle.Enabled = False
            myfrm.BarSubItemAPBearbeiten.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungDateiImport.Enabled = False
            myfrm.BarButtonItemGARRIBEXVerwaltungFolderAdd.Enabled = False
            myfrm.BarButtonItem3.Enabled = False
        Else
            If CType(node.GetValue(colistSchreibgeschuetzt), Boolean) Then
                myfrm.BarButtonItem3.Enabled = False
            Else
                myfrm.BarButtonItem3.Enabled = True
            End If

            If Not istMehrfachauswahl Then
                If istSichtbar Then
                    myfrm.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Enabled = True
                    myfrm.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Enabled = False
                Else
                    myfrm.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Enabled = False
                    myfrm.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Enabled = True
                End If
            End If

            ' disable Vorlageneinspielen im TOP/Level/Root Level
            myfrm.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Enabled = True
            myfrm.BarButtonItemGARRIBEXVerwaltungDateiImport.Enabled = True
            myfrm.BarButtonItemGARRIBEXVerwaltungFolderAdd.Enabled = True
            If node.GetValue(colArbeitshilfeID) < 1 Then
                myfrm.BarButtonItemGARRIBEXVerwaltungOpen.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungEdit.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungListRowEdit.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungExport.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = False
                myfrm.BarSubItemAPKontrolle.Enabled = False
                myfrm.BarSubItemAPBearbeiten.Enabled = False
            Else
                myfrm.BarButtonItemGARRIBEXVerwaltungOpen.Enabled = True
                myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = True
                myfrm.BarButtonItemGARRIBEXVerwaltungEdit.Enabled = True
                myfrm.BarButtonItemGARRIBEXVerwaltungListRowEdit.Enabled = True
                myfrm.BarButtonItemGARRIBEXVerwaltungExport.Enabled = True
                myfrm.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = True
                myfrm.BarSubItemAPKontrolle.Enabled = True
                myfrm.BarSubItemAPBearbeiten.Enabled = True
                refreshUser()
                Exit Sub
            End If

            ' Reached only by folders, because file nodes return earlier; a root folder can hold
            ' folders but does not accept templates or imported files.
            If (node.Level = 0 And node.ParentNode Is Nothing) Then

                myfrm.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Enabled = False
                myfrm.BarButtonItemGARRIBEXVerwaltungDateiImport.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' WinForms raises MouseDown before Click, so _klicked_NodeID already points at the newly
    ''' clicked node when the menu is updated.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_Click(sender As Object, e As EventArgs) Handles TreeListGARRIBEXEdit.Click
        setMenue()


    End Sub

    ''' <summary>
    ''' Applies the month count to every file node in the subtree of each selected node, then
    ''' reloads the tree and refreshes frmStart. With a multi-selection, the inner overload writes
    ''' nothing, but the reload still happens. A click on the submenu header itself is ignored.
    ''' </summary>
    Private Sub UpdateDB_Wierdeaufnahme(intMonate As Integer, e As ItemClickEventArgs)

        Dim istMehrfachauswahl As Boolean = TreeListGARRIBEXEdit.Selection.Count > 1
        Dim bc As DevExpress.XtraBars.BarSubItem = TryCast(e.Item, DevExpress.XtraBars.BarSubItem)

        If bc IsNot Nothing Then
            Exit Sub
        End If

        For Each node As TreeListNode In TreeListGARRIBEXEdit.Selection
            Dim myNodesOperation = New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeListGARRIBEXEdit.NodesIterator.DoOperation(myNodesOperation)

            ' for each sub node in the list selected nodeIDsToDelete
            For Each i As Integer In nodeIDsToDelete
                Dim selectedNode As TreeListNode = TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(i.ToString))
                If selectedNode.GetValue("Dateiname").ToString.Length > 0 Then
                    UpdateDB_Wierdeaufnahme(selectedNode.GetValue("ArbeitshilfeID").ToString, intMonate, istMehrfachauswahl)
                End If
            Next

        Next
        treeListViewState.SaveState()
        ' Refresh the Treelist
        TreeListGARRIBEXEdit.RefreshDataSource()
        Me.View_TreeviewTableAdapter1.Fill(Me.IxleRenDataSet2.View_Treeview)
        Me.treeListViewState.LoadState()
        frmStart.loadStat()

        frmStart.setAHCaption_Bearbeitung()
    End Sub


    ''' <summary>
    ''' Attached to the "1 Monat" entry, so it writes 1.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
        UpdateDB_Wierdeaufnahme(1, e)
    End Sub

    ''' <summary>
    ''' Attached to the "3 Monate" entry, so it writes 3.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs)
        UpdateDB_Wierdeaufnahme(3, e)
    End Sub

    ''' <summary>
    ''' Attached to the "6 Monate" entry, so it writes 6.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs)
        UpdateDB_Wierdeaufnahme(6, e)
    End Sub
End Class
