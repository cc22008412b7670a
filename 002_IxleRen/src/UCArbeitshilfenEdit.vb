' Shows a tree list beside a split container, both filling the parent, and picks each node's image
' from its data. The tree's view state and the splitter position are kept by helper objects.
' LoadTreeList and saveTreeList need Load to have run first.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.DashboardWin.Commands
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid

Public Class UCArbeitshilfenEdit
    Private treeListViewState As TreeListViewState

    Private Sub UCArbeitshilfenEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Fill

        treeListViewState = New TreeListViewState(TreeList1)
        SplitContainerControl1.Dock = DockStyle.Fill
    End Sub

    Public Sub restoreSplitPosition()
        SplitterSaver.RestorePosition(SplitContainerControl1)
    End Sub

    Private Sub TreeList1_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList1.GetSelectImage
        ' The auto-filter row has no data row, so it keeps its default image.
        If TreeList1.IsAutoFilterNode(e.Node) Then
            Return

        End If
        Dim s As String = DirectCast(e.Node.GetValue("ListimageUrl"), String)
        ' ListimageUrl holds the image index as text, so "3" selects image 3; a value that is not
        ' a number makes CInt throw.
        e.NodeImageIndex = CInt(s)
    End Sub

    Public Sub openWord()

    End Sub

    Private Sub TreeList1_DoubleClick(sender As Object, e As EventArgs)
        Dim tl As TreeList = TryCast(sender, TreeList)
        Dim hi As TreeListHitInfo = tl.CalcHitInfo(Me.PointToClient(Control.MousePosition))
        Dim ahid As Integer = 0

        ' The ID is read from the focused node, not from the hit point.
        ahid = CInt(TreeList1.FocusedNode.GetValue(TreeList1.Columns("ArbeitshilfeID")))
        If ahid > 0 Then

        End If
        openWord()

    End Sub

    Public Sub LoadTreeList()
        treeListViewState.LoadState()
    End Sub

    Public Sub saveTreeList()
        treeListViewState.SaveState()
    End Sub

    Private Sub SplitContainerControl1_SplitterMoved(sender As Object, e As EventArgs) Handles SplitContainerControl1.SplitterMoved
        SplitterSaver.SavePosition(SplitContainerControl1)
    End Sub
End Class
