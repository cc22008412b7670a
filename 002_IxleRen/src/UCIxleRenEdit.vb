' A DevExpress tree list shows the TreeViewIxleRen rows and lets the user switch nodes between
' visible and hidden from a right-click menu. Mouse clicks record the clicked node's ID. The menu
' handlers pass that node and the shared nodeIDsToDelete list to MyNodesOperation through the
' tree's node iterator. They then set the Sichtbar value of each listed node in the grid and write
' the same value to the database in one UPDATE. Cell drawing turns Sichtbar into an icon, and an
' isBold column chooses a bold font per node.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraBars

Public Class UCIxleRenEdit
    ''' <summary>
    ''' Shared with MyNodesOperation; after the iterator runs, both menu handlers read the IDs this
    ''' list holds.
    ''' </summary>
    Private nodeIDsToDelete As New List(Of Integer)
    Private _boldFont As Font
    Const ID As String = "ID"
    Const PARENT_ID As String = "ParentID"

    ''' <summary>
    ''' Set by MouseDown on left and right clicks; the menu handlers look up their node by this ID.
    ''' </summary>
    Dim _klicked_NodeID As Integer = 0
    Dim _klicked_NodeIndex As Integer = 0
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Me.TreeViewIxleRenTableAdapter1.FillByAlle(Me.IxleRenDataSet1.TreeViewIxleRen)

        ' Column 0 is held at exactly 140 pixels, and column 1 gets the rest of the control's
        ' width, the same rule TreeList1_Resize applies.
        TreeList1.ExpandAll()

        TreeList1.OptionsView.AutoWidth = False
        TreeList1.Columns.Item(0).MinWidth = 140
        TreeList1.Columns.Item(0).MaxWidth = 140
        TreeList1.Columns.Item(1).MinWidth = Me.Width - TreeList1.Columns.Item(0).VisibleWidth
        TreeList1.Columns.Item(1).MaxWidth = Me.Width - TreeList1.Columns.Item(0).VisibleWidth
    End Sub

    Private _deleteAllNodes As Boolean = True

    ''' <summary>
    ''' Refills the dataset from the database and refreshes the bound tree, so edits made outside
    ''' the grid appear; nodes are expanded to level 2 rather than fully.
    ''' </summary>
    Public Sub reloadTreelist()
        Me.TreeViewIxleRenTableAdapter1.FillByAlle(Me.IxleRenDataSet1.TreeViewIxleRen)
        Me.TreeList1.RefreshDataSource()
        TreeList1.ExpandToLevel(2)
    End Sub


    ''' <summary>
    ''' Only Titel and Version cells are drawn by hand: a 16x16 icon picked by Sichtbar, then the
    ''' text shifted right to leave room for it.
    ''' </summary>
    Private Sub TreeList1_CustomDrawNodeCell(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TreeList1.CustomDrawNodeCell

        If e.Column.FieldName = "Titel" Or
           e.Column.FieldName = "Version" Then
            Dim visibilityStatus As Integer = Convert.ToInt16(e.Node.GetValue("Sichtbar"))

            ' A negative Sichtbar skips the custom drawing and leaves the default cell; values 0
            ' and 1, set by the menu handlers, pick those images from ImageCollection2.
            If visibilityStatus < 0 Then Exit Sub

            e.Appearance.DrawBackground(e.Cache, e.Bounds)
            ' The icon sits 14 pixels below the cell top, which suits the 45-pixel row height set
            ' in the Load handler.
            e.Graphics.DrawImage(ImageCollection2.Images(visibilityStatus),
                                 New Rectangle(New Point(e.Bounds.Location.X + 10, e.Bounds.Location.Y + 14), New Size(16, 16)))

            Dim r As Rectangle = New Rectangle(e.Bounds.Left + 35, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)
            e.Appearance.DrawString(e.Cache, e.CellText, r)

            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' DB_ID is a comma-separated ID list such as "3,7,12" placed inside the IN clause. The Boolean
    ''' becomes 1 for True and 0 for False, the same values the handlers put into the grid. Errors
    ''' show a message box and are not rethrown.
    ''' </summary>
    Private Sub UpdateDB_SetVisibilityNodeByList(ByVal DB_ID As String, ByVal makeitVisible As Boolean)
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Using myConnection As New SqlConnection(connectionString)
            Using myCommand As New SqlCommand(String.Format("Update TreeViewIxleRen set Sichtbar = {0} where ID in({1})", Convert.ToInt32(makeitVisible), DB_ID))
                myCommand.Connection = myConnection
                Try
                    myConnection.Open()
                    myCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Fehler")
                Finally
                    If myConnection.State = ConnectionState.Open Then
                        myConnection.Close()
                    End If
                End Try
            End Using
        End Using
        Return
    End Sub

    Private Sub TreeList1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TreeList1.MouseDown
        ' A right click records the node under the cursor and opens PopupMenu1 at the screen mouse
        ' position, but only when a row is under the pointer.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim treeList As TreeList = TryCast(sender, TreeList)
            Dim info As DevExpress.XtraTreeList.ViewInfo.TreeListViewInfo = treeList.ViewInfo
            Dim rowInfo As DevExpress.XtraTreeList.ViewInfo.RowInfo = info.GetRowInfoByPoint(e.Location)
            Dim hitInfo As DevExpress.XtraTreeList.TreeListHitInfo = treeList.CalcHitInfo(e.Location)
            If (Not hitInfo.Node Is Nothing) Then
                Dim selNodeIndex As Integer = treeList.GetNodeIndex(hitInfo.Node)
                _klicked_NodeID = hitInfo.Node.Id
                _klicked_NodeIndex = selNodeIndex
            End If

            If Not rowInfo Is Nothing Then
                Dim point As Point = Control.MousePosition
                PopupMenu1.ShowPopup(point)
            End If
        ElseIf (e.Button = MouseButtons.Left) Then
            Dim treeList As TreeList = TryCast(sender, TreeList)
            Dim hitInfo As DevExpress.XtraTreeList.TreeListHitInfo = treeList.CalcHitInfo(e.Location)
            If (Not hitInfo.Node Is Nothing) Then
                Dim selNodeIndex As Integer = treeList.GetNodeIndex(hitInfo.Node)
                _klicked_NodeID = hitInfo.Node.Id
                _klicked_NodeIndex = selNodeIndex
            End If
        End If
    End Sub

    Private Sub BarButtonItemSichtbar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemSichtbar.ItemClick
        Dim nodToHide As TreeListNode = Me.TreeList1.FindNodeByID(_klicked_NodeID)
        ' The operation gets the clicked node, the ID field name and the shared list.
        Dim operation As MyNodesOperation = New MyNodesOperation(nodToHide, ID, nodeIDsToDelete)

        Me.TreeList1.NodesIterator.DoOperation(operation)

        Dim indexList As String = String.Empty
        ' Each listed ID is found by its ID field value, marked visible (1) in the grid and added
        ' to the comma list; the Titel cell is redrawn so its icon updates at once.
        For Each n As Integer In nodeIDsToDelete
            Dim nextNode As TreeListNode = Me.TreeList1.FindNodeByFieldValue(ID, CInt(n.ToString()))
            nextNode.SetValue("Sichtbar", 1)
            indexList &= n.ToString & ","
            Me.TreeList1.RefreshCell(nextNode, Me.TreeList1.Columns("Titel"))
        Next

        ' The trailing comma is trimmed first, so "3,7," becomes "3,7" before it goes into the IN
        ' clause.
        Call UpdateDB_SetVisibilityNodeByList(indexList.TrimEnd(","c), True)
    End Sub

    ''' <summary>
    ''' Mirrors the Sichtbar handler but writes 0 and passes False to the database update.
    ''' </summary>
    Private Sub BarButtonItemUnsichtbar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemUnsichtbar.ItemClick
        Dim nodToHide As TreeListNode = Me.TreeList1.FindNodeByID(_klicked_NodeID)
        Dim operation As MyNodesOperation = New MyNodesOperation(nodToHide, ID, nodeIDsToDelete)

        Me.TreeList1.NodesIterator.DoOperation(operation)

        Dim indexList As String = String.Empty
        For Each n As Integer In nodeIDsToDelete
            Dim nextNode As TreeListNode = Me.TreeList1.FindNodeByFieldValue(ID, CInt(n.ToString()))
            nextNode.SetValue("Sichtbar", 0)
            indexList &= n.ToString & ","
            Me.TreeList1.RefreshCell(nextNode, Me.TreeList1.Columns("Titel"))
        Next

        Call UpdateDB_SetVisibilityNodeByList(indexList.TrimEnd(","c), False)
    End Sub

    ''' <summary>
    ''' Both toolbar handlers refill the dataset with FillByAlle and show any error in a message
    ''' box.
    ''' </summary>
    Private Sub FillByVisibleToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.TreeViewIxleRenTableAdapter1.FillByAlle(Me.IxleRenDataSet1.TreeViewIxleRen)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByAlleToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.TreeViewIxleRenTableAdapter1.FillByAlle(Me.IxleRenDataSet1.TreeViewIxleRen)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub UCIxleRenEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aufzaehlung As Font
        Dim fontFamily As FontFamily
        Dim closeFont As Font

        ' All rows use regular 9-point Verdana.
        fontFamily = New FontFamily("Verdana")
        aufzaehlung = New Font(fontFamily, 9, FontStyle.Bold)
        closeFont = New Font(fontFamily, 9, FontStyle.Regular)


        TreeList1.Appearance.Row.Font = closeFont
        ' The 45-pixel row height leaves room for the icon drawn 14 pixels down in
        ' CustomDrawNodeCell.
        TreeList1.RowHeight = 45
        TreeList1.OptionsBehavior.Editable = False

        TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False

    End Sub

    ''' <summary>
    ''' Keeps column 0 at 140 pixels and bounds column 1 by the remaining width. For a control 800
    ''' pixels wide, column 1's min and max are 660, and its requested width is 800 - 1.5 * 140 =
    ''' 590.
    ''' </summary>
    Private Sub TreeList1_Resize(sender As Object, e As EventArgs) Handles TreeList1.Resize
        TreeList1.Columns.Item(0).MinWidth = 140
        TreeList1.Columns.Item(0).MaxWidth = 140
        TreeList1.Columns.Item(0).MinWidth = 140
        TreeList1.Columns.Item(0).MaxWidth = 140

        TreeList1.Columns.Item(1).MinWidth = Me.Width - TreeList1.Columns.Item(0).VisibleWidth
        TreeList1.Columns.Item(1).MaxWidth = Me.Width - TreeList1.Columns.Item(0).VisibleWidth

        TreeList1.Columns.Item(1).Width = CInt(Me.Width - 1.5 * TreeList1.Columns.Item(0).VisibleWidth)

    End Sub

    Private Sub TreeList1_NodeCellStyle(sender As Object, e As DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs) Handles TreeList1.NodeCellStyle
        ' A DBNull isBold leaves the default font, so only a true value makes a node bold.
        If IsDBNull(e.Node.GetValue("isBold")) Then
            Exit Sub
        End If

        If CBool(e.Node.GetValue("isBold")) = True Then
            ' The bold font is built once from the first appearance font it meets and then reused
            ' for every bold cell.
            If _boldFont Is Nothing Then _boldFont = New Font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.Font = _boldFont
        End If
    End Sub
End Class
