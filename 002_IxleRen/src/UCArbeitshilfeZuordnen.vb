' Lets an administrator choose, for one user at a time, which nodes of the Arbeitshilfen tree that
' user can see. The user grid is filled from Benutzer, and the tree is filled from
' View_ArbeitshilfenUser for the focused user row. A right-click on a node records it and opens
' the popup menu. The menu handlers gather node IDs into nodeIDsToDelete, rewrite that user's
' UserArbeitshilfen rows, then reload the tree and restore its expansion state. Custom drawing
' shows a version string and a visibility icon, and a custom sort orders dotted titles by their
' numeric parts.
Imports DevExpress.XtraTreeList.Nodes.Operations

Imports DevExpress.Utils.Serializing
Imports DevExpress.XtraBars

Imports DevExpress.XtraTreeList.ViewInfo

Public Class UCArbeitshilfeZuordnen
    ''' <summary>
    ''' Shared work list of data "ID" values: each menu handler clears it and fills it, and
    ''' UpdateDB_SetVisibilityNodeByList then reads it.
    ''' </summary>
    Private nodeIDsToDelete As List(Of Integer) = New List(Of Integer)
    ''' <summary>
    ''' Field name of the tree's data key; GetValue and FindNodeByFieldValue look it up by this
    ''' name.
    ''' </summary>
    Const ID As String = "ID"
    Const PARENT_ID As String = "ParentID"

    Private _selectedProfilId As Integer
    Private _orgProfil As String = "Administrator"

    ''' <summary>
    ''' Internal tree node Id (TreeListNode.Id, not the data "ID" field) of the last node clicked,
    ''' set in the MouseDown handler and read by both menu handlers through FindNodeByID.
    ''' </summary>
    Private _klicked_NodeID As Integer = 0
    Private _klicked_NodeIndex As Integer = 0
    ''' <summary>
    ''' Created only at the end of the Load handler, so the menu handlers can save and restore
    ''' expansion state only after Load has run.
    ''' </summary>
    Private treeListViewState As TreeListViewState

    Public Sub New()
        InitializeComponent()

        Dim MyFont As New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
        Me.LayoutControlItem3.AppearanceItemCaption.Font = MyFont
        ' The grid is a read-only picker: a click on a row selects the user whose assignments the
        ' tree shows.
        Me.GridView1.OptionsBehavior.Editable = False

        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView1.RowHeight = 45
        Me.GridView1.GroupRowHeight = 45

        Me.GridView1.Appearance.GroupRow.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Bold)

        Me.GridView1.Appearance.Row.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.ColumnPanelRowHeight = 45
        Me.GridView1.Appearance.HeaderPanel.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Bold)

        ' Custom sort mode makes the tree raise CustomColumnSort for column 0, which orders dotted
        ' titles numerically.
        Me.TreeListGARRIBEXEdit.Columns(0).SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.TreeListGARRIBEXEdit.Columns(0).SortOrder = SortOrder.Ascending
    End Sub


    ''' <summary>
    ''' Works through the nodeIDsToDelete field for the user User_ID. When making nodes visible, it
    ''' first deletes and then inserts one row per ID, so repeating the action leaves one row per
    ''' user and node. When hiding, it only deletes.
    ''' </summary>
    Private Sub UpdateDB_SetVisibilityNodeByList(DB_ID As List(Of Integer), makeitVisible As Boolean, User_ID As Integer)

        Dim sCon As String = My.Settings.IXLEREN_ConnectionString


        If makeitVisible = True Then

            Using conn As New SqlClient.SqlConnection(sCon)
                Using cmd As New SqlClient.SqlCommand("Delete from UserArbeitshilfen where benutzer_id = @1 and treeviewDateienAH_id =@2", conn)

                    Dim MyVariableToBind As Integer
                    conn.Open()
                    cmd.Connection = conn
                    ' Any failure stops this loop at the current ID and shows a message; the
                    ' insert loop below still runs on the same open connection.
                    Try
                        For Each MyVariableToBind In nodeIDsToDelete
                            cmd.Parameters.Clear()
                            cmd.Parameters.Add("@1", SqlDbType.Int).Value = User_ID
                            cmd.Parameters.Add("@2", SqlDbType.Int).Value = MyVariableToBind
                            cmd.ExecuteNonQuery()
                        Next MyVariableToBind
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen der Sichtbarkeit (Fehler:" & ex.Message & ").", vbCritical, "Fehler")
                    End Try


                End Using


                Using cmd As New SqlClient.SqlCommand("Insert into UserArbeitshilfen(benutzer_id,treeviewDateienAH_id) VALUES (@1,@2)", conn)

                    Dim MyVariableToBind As Integer
                    cmd.Connection = conn
                    Try
                        ' Runs after the delete loop, so every ID in the list gets exactly one
                        ' fresh row for this user, provided the list itself holds no duplicates.
                        For Each MyVariableToBind In nodeIDsToDelete
                            cmd.Parameters.Clear()
                            cmd.Parameters.Add("@1", SqlDbType.Int).Value = User_ID
                            cmd.Parameters.Add("@2", SqlDbType.Int).Value = MyVariableToBind
                            cmd.ExecuteNonQuery()
                        Next MyVariableToBind
                    Catch ex As Exception
                        MsgBox("Fehler beim Speichern der Sichtbarkeit (Fehler:" & ex.Message & ").", vbCritical, "Fehler")
                    End Try


                End Using
                If (conn.State = ConnectionState.Open) Then
                    conn.Close()
                End If

            End Using

        Else

            Using conn As New SqlClient.SqlConnection(sCon)
                Using cmd As New SqlClient.SqlCommand("Delete from UserArbeitshilfen where benutzer_id = @1 and treeviewDateienAH_id =@2", conn)
                    conn.Open()
                    Dim MyVariableToBind As Integer
                    Try
                        ' Hiding only removes rows; a node with no UserArbeitshilfen row for this
                        ' user counts as not assigned.
                        For Each MyVariableToBind In nodeIDsToDelete
                            cmd.Parameters.Clear()
                            cmd.Parameters.Add("@1", SqlDbType.Int).Value = User_ID
                            cmd.Parameters.Add("@2", SqlDbType.Int).Value = MyVariableToBind
                            cmd.ExecuteNonQuery()
                        Next MyVariableToBind
                    Catch ex As Exception
                        MsgBox("Fehler beim Entfernen der Sichtbarkeit (Fehler:" & ex.Message & ").", vbCritical, "Fehler")
                    End Try
                    If (conn.State = ConnectionState.Open) Then
                        conn.Close()
                    End If
                End Using
            End Using

        End If

    End Sub


    ''' <summary>
    ''' Walks upward recursively and appends the data "ID" of every ancestor, nearest first. For a
    ''' node C under B under A it adds B's ID and then A's; for a root node it adds nothing.
    ''' </summary>
    Private Sub getParentId(myNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        If Not myNode.ParentNode Is Nothing Then
            nodeIDsToDelete.Add(myNode.ParentNode.GetValue(ID))
            getParentId(myNode.ParentNode)
        End If
    End Sub


    ''' <summary>
    ''' Makes the clicked node visible for the focused user. It also makes all of the node's
    ''' ancestors visible, as the getParentId call below shows.
    ''' </summary>
    Private Sub BarButtonItemVISIBLE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVISIBLE.ItemClick
        'eine Liste mit allen beteiligen nodes anlegen (alle in diesem Zweig vorhandene) - auch die Elternknoten 

        nodeIDsToDelete.Clear()

        Dim myNode As DevExpress.XtraTreeList.Nodes.TreeListNode
        myNode = Me.TreeListGARRIBEXEdit.FindNodeByID(Me._klicked_NodeID)

        ' The list is handed to MyNodesOperation by reference, so whatever that operation adds
        ' while the iterator runs ends up in nodeIDsToDelete.
        Dim MyNodeOperation As New MyNodesOperation(myNode, ID, nodeIDsToDelete)

        Dim myCurrent_BenID As Integer
        ' The user ID is taken from the first column of the focused grid row; showDataAH reads the
        ' same cell, so both refer to the same user.
        myCurrent_BenID = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, Me.GridView1.Columns(0))

        Me.TreeListGARRIBEXEdit.NodesIterator.DoOperation(MyNodeOperation)
        'alle Elternknoten hinzufügen...
        getParentId(myNode)

        Call UpdateDB_SetVisibilityNodeByList(nodeIDsToDelete, True, myCurrent_BenID)

        ' State is saved before the tree is refilled and loaded again after the refill and
        ' ExpandToLevel(1), so the nodes the user had open stay open.
        treeListViewState.SaveState()

        'reload tree
        showDataAH()
        Me.TreeListGARRIBEXEdit.ExpandToLevel(1)

        treeListViewState.LoadState()

    End Sub


    ''' <summary>
    ''' Hides the clicked node for the focused user. Unlike the visible handler it does not call
    ''' getParentId, so the ancestors keep their rows.
    ''' </summary>
    Private Sub BarButtonItemUNVISIBLE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemUNVISIBLE.ItemClick
        'eine Liste mit allen beteiligen nodes anlegen (alle in diesem Zweig vorhandene) - auch die Elternknoten (hier aber nicht relevant, nur die Kindknoten)

        nodeIDsToDelete.Clear()

        Dim myNode As DevExpress.XtraTreeList.Nodes.TreeListNode

        myNode = Me.TreeListGARRIBEXEdit.FindNodeByID(Me._klicked_NodeID)

        Dim MyNodeOperation As New MyNodesOperation(myNode, ID, nodeIDsToDelete)

        Dim myCurrent_BenID As Integer
        myCurrent_BenID = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, Me.GridView1.Columns(0))

        Me.TreeListGARRIBEXEdit.NodesIterator.DoOperation(MyNodeOperation)

        Call UpdateDB_SetVisibilityNodeByList(nodeIDsToDelete, False, myCurrent_BenID)

        Dim myNodeX As DevExpress.XtraTreeList.Nodes.TreeListNode

        ' Each ID is looked up by the data "ID" field, and its Titel cell is repainted so the icon
        ' drawn from istSichtbar updates before the full reload below.
        For Each item In nodeIDsToDelete
            myNodeX = Me.TreeListGARRIBEXEdit.FindNodeByFieldValue(ID, CInt(item.ToString))
            Me.TreeListGARRIBEXEdit.RefreshCell(myNodeX, Me.TreeListGARRIBEXEdit.Columns("Titel"))
        Next

        'reload tree
        treeListViewState.SaveState()

        showDataAH()
        Me.TreeListGARRIBEXEdit.ExpandToLevel(1)

        treeListViewState.LoadState()

    End Sub


    ''' <summary>
    ''' Both mouse buttons store the node under the cursor. Only the right button opens the menu,
    ''' and only when the point lies on a row.
    ''' </summary>
    Private Sub TreeList1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TreeListGARRIBEXEdit.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim myTL As DevExpress.XtraTreeList.TreeList = TryCast(sender, DevExpress.XtraTreeList.TreeList)

            ' zuerst der Test auf den Sachverhalt
            Dim view As DevExpress.XtraTreeList.ViewInfo.TreeListViewInfo = myTL.ViewInfo


            ' The row info decides whether the popup opens. The hit info, checked separately,
            ' decides whether the clicked node is recorded.
            Dim rowinfo As DevExpress.XtraTreeList.ViewInfo.RowInfo = view.GetRowInfoByPoint(e.Location)


            Dim hitInfo As DevExpress.XtraTreeList.TreeListHitInfo = myTL.CalcHitInfo(e.Location)

            If Not hitInfo.Node Is Nothing Then

                ' das index der geklickten Node
                Dim klicked_NodeIndex As Integer = myTL.GetNodeIndex(hitInfo.Node)

                ' übergebe die geklickte Node 
                _klicked_NodeID = hitInfo.Node.Id
                _klicked_NodeIndex = klicked_NodeIndex

            End If


            If Not rowinfo Is Nothing Then

                ' die koordinaten des mauszeigers auslesen
                Dim p As Point = Windows.Forms.Control.MousePosition
                ' .. dann das Contextmenu anzeigen
                Me.PopupMenu1.ShowPopup(p)

            End If

            ' wenn die linke Maustaste in die TreeList gedrückt wird.....
            ' dann wird die geklickte Node selektiert
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then

            Dim myTL As DevExpress.XtraTreeList.TreeList = TryCast(sender, DevExpress.XtraTreeList.TreeList)

            Dim hitInfo As DevExpress.XtraTreeList.TreeListHitInfo = myTL.CalcHitInfo(e.Location)

            If Not hitInfo.Node Is Nothing Then

                ' das index der geklickten Node
                Dim klicked_NodeIndex As Integer = myTL.GetNodeIndex(hitInfo.Node)

                ' übergebe die geklickte Node 
                _klicked_NodeID = hitInfo.Node.Id
                _klicked_NodeIndex = klicked_NodeIndex

            End If

        End If

    End Sub

    ''' <summary>
    ''' Order matters: users are loaded and row 0 is focused before showDataAH, because showDataAH
    ''' reads the user ID from the focused grid row.
    ''' </summary>
    Private Sub UCArbeitshilfeZuordnen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim MyFontFamily As New FontFamily("Verdana")
        Dim myFontBold As New Font(MyFontFamily, 9, FontStyle.Bold)
        Dim MyFontRegular As New Font(MyFontFamily, 9, FontStyle.Regular)


        TreeListGARRIBEXEdit.Appearance.Row.Font = MyFontRegular
        TreeListGARRIBEXEdit.RowHeight = 45
        TreeListGARRIBEXEdit.OptionsBehavior.Editable = False
        TreeListGARRIBEXEdit.OptionsSelection.EnableAppearanceFocusedCell = False
        TreeListGARRIBEXEdit.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.CellFocus



        ShowDataUser()
        Me.GridControl1.Select()
        Me.GridView1.FocusedRowHandle = 0

        showDataAH()

        Me.TreeListGARRIBEXEdit.ExpandToLevel(1)


        ' Created after the first fill, so the view state object is bound to a tree that already
        ' has data.
        treeListViewState = New TreeListViewState(TreeListGARRIBEXEdit)

    End Sub

    ''' <summary>
    ''' Refills View_ArbeitshilfenUser through the table adapter, passing the ID of the focused
    ''' user. The tree shows that user's assignments after the fill.
    ''' </summary>
    Public Sub showDataAH()

        Dim myCurrent_BenID As Integer
        myCurrent_BenID = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle,
                                                      Me.GridView1.Columns(0))

        View_ArbeitshilfenUserTableAdapter.Fill(IxleRenDataSet1.View_ArbeitshilfenUser, myCurrent_BenID)

    End Sub


    ''' <summary>
    ''' Loads all Benutzer rows sorted by Nachname into a new DataTable.
    ''' </summary>
    Public Sub ShowDataUser()
        Dim sCon As String = My.Settings.IXLEREN_ConnectionString

        Dim dt As DataTable = New DataTable()
        Using connection As New SqlClient.SqlConnection(sCon)

        Dim adapter As SqlClient.SqlDataAdapter
        connection.Open()
        adapter = New SqlClient.SqlDataAdapter("Select Benutzer.* from Benutzer order by Nachname", connection)

        Using adapter
            adapter.Fill(dt)
        End Using

        ' The grid is rebound only when rows came back; an empty result leaves the previous data
        ' source in place.
        If dt.Rows.Count > 0 Then
            GridControl1.DataSource = dt
        End If
        connection.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The tree reloads only on a mouse click in the grid; moving the focus with the keyboard does
    ''' not raise this handler.
    ''' </summary>
    Private Sub GridView1_Click(sender As Object, e As EventArgs) Handles GridView1.Click
        Call showDataAH()
        Me.TreeListGARRIBEXEdit.ExpandToLevel(1)
    End Sub

    ''' <summary>
    ''' The state image index comes from the ListimageUrl column, converted to an integer. A DBNull
    ''' value leaves the default image, and the auto-filter row is skipped.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_GetStateImage(sender As Object, e As DevExpress.XtraTreeList.GetStateImageEventArgs) Handles TreeListGARRIBEXEdit.GetStateImage

        If TreeListGARRIBEXEdit.IsAutoFilterNode(e.Node) Then
            Return
        End If
        If Not IsDBNull(e.Node.GetValue("ListimageUrl")) Then
            e.NodeImageIndex = Convert.ToInt32(e.Node.GetValue("ListimageUrl"))
        End If

    End Sub

    Private Sub TreeListGARRIBEXEdit_CustomDrawNodeCell(sender As Object, e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TreeListGARRIBEXEdit.CustomDrawNodeCell

        If Not (e.Column.FieldName = "Titel" Or e.Column.FieldName = "Version") Then

            Return

        End If

        ' Empty version parts count as "0": VersionUp "2" with an empty VersionLo gives "2.0",
        ' while both parts empty or "0" give a blank cell.
        If e.Column.FieldName = "Version" Then

            Dim VersionUp As String = e.Node.GetValue("VersionUp").ToString
            Dim VersionLo As String = e.Node.GetValue("VersionLo").ToString
            Dim Version As String = String.Empty

            If VersionUp.Length = 0 Then VersionUp = "0"
            If VersionLo.Length = 0 Then VersionLo = "0"

            If VersionLo = "0" And VersionUp = "0" Then
                Version = ""
            Else
                Version = VersionUp & "." & VersionLo
            End If

            e.CellText = Version

            Dim bounds As New Rectangle(e.Bounds.Left, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            e.Appearance.DrawString(e.Cache, e.CellText, bounds)

            e.Handled = True
        Else

            ' istSichtbar selects the icon from ImageCollection2; a negative value returns without
            ' Handled, so the cell is drawn the default way.
            Dim IntermediateValue As Integer = Convert.ToInt16(e.Node.GetValue("istSichtbar"))
            If IntermediateValue < 0 Then Return


            e.Appearance.DrawBackground(e.Cache, e.Bounds)
            ' A 16×16 icon is drawn 10 px from the left and 14 px down, and the text is then drawn
            ' from 35 px in so it does not cover the icon.
            e.Graphics.DrawImage(Me.ImageCollection2.Images(IntermediateValue), New Rectangle(New Point(e.Bounds.Location.X + 10, e.Bounds.Location.Y + 14), New Size(16, 16)))

            Dim bounds As New Rectangle(e.Bounds.Left + 35, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)
            e.Appearance.DrawString(e.Cache, e.CellText, bounds)
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Diese Routine kontrolliert die Sortierung für dot. Werte:
    ''' Es werden die Werte links und rechts des Dots miteinander verglichen
    ''' Die Werte werden aneinander gereiht und füllend auf 8 Stellen mit Null
    ''' die Werte werden als string verglichen und geben die davon abhängigen Ergebnisse für die "learned rules"
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_CustomColumnSort(sender As Object, e As DevExpress.XtraTreeList.CustomColumnSortEventArgs) Handles TreeListGARRIBEXEdit.CustomColumnSort


        ' Only the Titel column is sorted this way; for every other column e.Result is left
        ' unchanged.
        If e.Column.Caption <> "Titel" Then
            Return
        End If

        Dim VM As String
        Dim NX As String

        Try

            Dim sWert1 As String = e.NodeValue1.ToString.Split(".")(0)
            Dim sWert2 As String = e.NodeValue2.ToString.Split(".")(0)

            Dim z As Integer = e.NodeValue1.ToString.Split(".").Count
            Dim v As Integer = e.NodeValue2.ToString.Split(".").Count

            ' Each dot-separated part is turned into a fixed-width key: numeric parts are padded
            ' to 8 digits and other text is prefixed with eleven zeros. For example "2.9" becomes
            ' 0000000200000009 and "2.10" becomes 0000000200000010, so 2.9 sorts before 2.10,
            ' where plain text order would reverse them.
            If z > 0 Then

                For i = 0 To z - 1

                    If IsNumeric(e.NodeValue1.ToString.Split(".")(i)) Then
                        VM += CInt(e.NodeValue1.ToString.Split(".")(i)).ToString("D8")
                    Else
                        VM += "00000000000" & e.NodeValue1.ToString.Split(".")(i).ToString

                    End If

                Next
            Else
                VM = "00000000000" & e.NodeValue1.ToString
            End If

            If v > 0 Then


                For i = 0 To v - 1

                    If IsNumeric(e.NodeValue2.ToString.Split(".")(i)) Then
                        NX += CInt(e.NodeValue2.ToString.Split(".")(i)).ToString("D8")
                    Else
                        NX += "00000000000" & e.NodeValue2.ToString.Split(".")(i).ToString

                    End If

                Next
            Else
                NX = "00000000000" & e.NodeValue2.ToString

            End If

            Debug.Print(VM)


            ' Both keys are built the same way, so a plain string comparison of them follows the
            ' numeric order of the parts.
            e.Result = VM.CompareTo(NX)

        Catch ex As Exception

            ' Any exception while building the keys, such as a numeric part too large for CInt,
            ' falls back to comparing the raw values as text.
            e.Result = String.Compare(e.NodeValue1.ToString, e.NodeValue2.ToString)
            Exit Sub

        End Try

    End Sub

    Private Sub TreeListGARRIBEXEdit_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TreeListGARRIBEXEdit.GetSelectImage

        If TreeListGARRIBEXEdit.IsAutoFilterNode(e.Node) Then
            Return
        Else


            ' The selected-image index is the istSichtbar value itself, so the node icon tracks
            ' the node's visibility state.
            e.NodeImageIndex = e.Node.GetValue("istSichtbar")

        End If

    End Sub
End Class
