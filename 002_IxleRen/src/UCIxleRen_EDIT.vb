' Shows the rows of a dataset view as a DevExpress tree, lets the user open, edit, hide, show,
' delete or add entries from a context menu, and writes each change straight to the
' TreeViewIxleRen table through SqlClient. The constructor fills the dataset and expands the tree.
' Load first fills in missing sort keys in the database, then sets fonts, options and band widths.
' MouseDown stores the clicked node's ID, which openAH and the menu handlers read back later, so
' the mouse down has to come first. Every change that alters rows refills the adapter between
' SaveState and LoadState, so the tree keeps its expanded layout.
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports IxleRen.Settings
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList.ViewInfo
Imports DevExpress.XtraTreeList.Handler


''' <summary>
''' Editing view over View_IxleRen_Individuel in IxleRenDataSet5. The context menu handlers act
''' on the node remembered by the last mouse down, not on the focused node.
''' </summary>
Public Class UCIxleRen_EDIT
    ''' <summary>
    ''' Field names passed to GetValue, FindNodeByFieldValue and the node operation. The tree's own
    ''' node ID (Node.Id) is a different value.
    ''' </summary>
    Private Const ID As String = "ID"
    Private Const PARENT_ID As String = "ParentID"
    ''' <summary>
    ''' Tree node ID of the last node hit by a mouse down. It stays unchanged when a click lands on
    ''' empty space, so later menu actions use the previously clicked node.
    ''' </summary>
    Private _klicked_NodeID As Integer = 0

    ''' <summary>
    ''' Bare RepositoryItem given to cells that should look empty. CustomNodeCellEdit assigns it,
    ''' and Load must register it with the tree before that can work.
    ''' </summary>
    Private emptyEditor As RepositoryItem
    Private boldFont As Font
    Private _klicked_NodeIndex As Integer = 0
    ''' <summary>
    ''' Read right after FrmWord is shown from the edit handler. When it is True, the tree is
    ''' reloaded.
    ''' </summary>
    Friend aktualisieren As Boolean = False

    ' Create a tree list view state object.
    Private treeListViewState As TreeListViewState

    ''' <summary>
    ''' Receives node IDs from MyNodesOperation. The visibility handlers then read every ID in it
    ''' and update those rows.
    ''' </summary>
    Private nodeIDsToDelete As New List(Of Integer)()

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        View_IxleRen_IndividuelTableAdapter1.Fill(IxleRenDataSet5.View_IxleRen_Individuel)
        ' The tree can only expand after Fill, because until then it has no nodes. The view state
        ' is created afterwards, so it is bound to the filled tree.
        TreeList1.ExpandToLevel(3)
        treeListViewState = New TreeListViewState(TreeList1)

    End Sub

    Private Sub TreeList1_NodeCellStyle(sender As Object, e As GetCustomNodeCellStyleEventArgs) Handles TreeList1.NodeCellStyle
        ' A NULL isBold keeps the default font. Any other value is converted implicitly to
        ' Boolean.
        If IsDBNull(e.Node.GetValue("isBold")) Then
        Else
            If e.Node.GetValue("isBold") Then
                'Setting the current font to bold
                If boldFont Is Nothing Then boldFont = New Font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.Font = boldFont
            End If
        End If

    End Sub
    ''' <summary>
    ''' Gives every TreeViewIxleRen row with a NULL Reihenfolge a sort key built from its
    ''' Referenz. All rows are read first and updated afterwards, one UPDATE per row.
    ''' </summary>
    Private Sub prüfeSortierungGARRIBEX()
        Dim eintragID As Integer = 0
        Dim Referenz As String = String.Empty

        Dim SQLStrings As New List(Of String)
        Dim sqlstring As String


        Dim conString As String
        conString = Settings.Default.IXLEREN_ConnectionString

        ' Reads only rows with no sort key yet, so rows that already have one keep their value.
        Dim sqlAlleEintragesElesen = " Select [ID],[Referenz] From [dbo].[TreeViewIxleRen] where [Reihenfolge] is NULL"

        Dim reader As SqlDataReader

        Try
            Using con As New SqlConnection(conString)
                Using pCmd_1 As New SqlCommand(sqlAlleEintragesElesen, con)
                    ' Connect to the DB and read all rows
                    con.Open()
                    ' All rows are read and the UPDATE strings are collected before any UPDATE
                    ' runs. The same connection is reused, and SqlClient does not let a command
                    ' execute while a DataReader is still open on it.
                    reader = pCmd_1.ExecuteReader
                    If reader.HasRows Then
                        While reader.Read

                            'Hier lesen der Daten
                            eintragID = reader.GetInt32(0)
                            Referenz = reader.GetString(1)

                            Dim sortierung As String = getSortierString(Referenz)
                            ' getSortierString returns "" only after an exception. Such rows get
                            ' no UPDATE and stay NULL.
                            If sortierung <> "" Then SQLStrings.Add(String.Format("Update TreeViewIxleRen set Reihenfolge = '{0}' where ID={1}", sortierung, eintragID.ToString))

                        End While

                    End If
                    reader.Close()

                    ' Update DB
                    For Each sqlstring In SQLStrings
                        ' The reading command object is reused for each UPDATE, so only its text
                        ' changes. Each UPDATE runs on its own, and a failure stops the rest.
                        pCmd_1.CommandText = sqlstring
                        pCmd_1.ExecuteNonQuery()
                    Next
                    con.Close()
                End Using
            End Using

        Catch ex As Exception
            ' A failure while reading or updating is shown to the user and is not passed on, so
            ' Load continues.
            MsgBox("Fehler beim Einlesen der Datei. Error Beschreibung:" & Err.Description)
        End Try

    End Sub

    Private Sub UCIxleRen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the tree is configured. It only updates the database, and the dataset filled
        ' in the constructor does not yet show these sort keys.
        prüfeSortierungGARRIBEX()

        Me.emptyEditor = New RepositoryItem()
        TreeList1.RepositoryItems.Add(Me.emptyEditor)

        Dim family As System.Drawing.FontFamily
        Dim fBold As System.Drawing.Font
        Dim fRegular As System.Drawing.Font

        family = New System.Drawing.FontFamily("Verdana")
        fBold = New System.Drawing.Font(family, 9, System.Drawing.FontStyle.Bold)
        fRegular = New System.Drawing.Font(family, 9, System.Drawing.FontStyle.Regular)

        TreeList1.OptionsBehavior.Editable = False
        TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False 'blaue Box
        TreeList1.OptionsView.FocusRectStyle = DrawFocusRectStyle.None 'damit die Markierung unsichtbar wird
        TreeList1.OptionsMenu.EnableColumnMenu = False
        TreeList1.OptionsMenu.EnableFooterMenu = False
        TreeList1.OptionsMenu.EnableNodeMenu = False

        TreeList1.Appearance.Row.Font = fRegular

        TreeList1.RowHeight = 45 'höhe der gesamten Zeile

        TreeList1.Bands(0).Width = 200

        Dim ReferenzWidth As Integer = 40
        Dim LeisungsJahresplanungGjahrWidth As Integer = 110

        Dim KostenUndPersonaleinsatzWidth As Integer = 60

        ' 40 + 6 × 110 = 700 px. This overwrites the 200 set above.
        TreeList1.Bands(0).Width = ReferenzWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth

        TreeList1.Bands(0).OptionsBand.FixedWidth = True

        TreeList1.Columns(0).MinWidth = ReferenzWidth
        TreeList1.Columns(0).MaxWidth = ReferenzWidth

        ' Keeps the second column at least 6 × 110 = 660 px wide, so together with the 40 px first
        ' column it fills the 700 px band.
        TreeList1.Columns(1).MinWidth = LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth + LeisungsJahresplanungGjahrWidth

        ' 40 + 110 + 40 + 60 + 60 = 310 px, with resizing turned off.
        TreeList1.Bands(1).Width = ReferenzWidth + LeisungsJahresplanungGjahrWidth + ReferenzWidth + KostenUndPersonaleinsatzWidth + KostenUndPersonaleinsatzWidth
        TreeList1.Bands(1).OptionsBand.FixedWidth = True
        TreeList1.Bands(1).OptionsBand.AllowSize = False

        ' 40 + 110 = 150 px.
        TreeList1.Bands(2).Width = ReferenzWidth + LeisungsJahresplanungGjahrWidth
        TreeList1.Bands(2).OptionsBand.FixedWidth = True
        TreeList1.Bands(2).OptionsBand.AllowSize = False

        TreeList1.Columns(7).MinWidth = 140
        TreeList1.Columns(7).MaxWidth = 140
    End Sub

    ''' <summary>
    ''' Refills the dataset from the database and refreshes the tree, with the view state saved
    ''' before and restored after, so expansion survives the reload.
    ''' </summary>
    Public Sub reloadTreelist()
        treeListViewState.SaveState()
        View_IxleRen_IndividuelTableAdapter1.Fill(IxleRenDataSet5.View_IxleRen_Individuel)
        TreeList1.RefreshDataSource()
        treeListViewState.LoadState()
    End Sub

    ''' <summary>
    ''' Chooses, for each cell, whether to show the empty editor instead of the value. Every rule
    ''' below can only assign emptyEditor and none resets it, so one matching rule is enough to
    ''' blank a cell. The date columns are blanked when they are NULL. The risk, NA/Ja/Nein and
    ''' control columns are blanked when their flag field converts to False.
    ''' </summary>
    Private Sub TreeList1_CustomNodeCellEdit(sender As Object, e As GetCustomNodeCellEditEventArgs) Handles TreeList1.CustomNodeCellEdit

        If (e.Column.FieldName = "Wiederaufnahme am") Then
            If (IsDBNull(e.Node.GetValue("Wiederaufnahme am"))) Then
                e.RepositoryItem = emptyEditor
            End If
        End If
        If (e.Column.FieldName = "Kontrolle am") Then
            If (IsDBNull(e.Node.GetValue("Kontrolle am"))) Then
                e.RepositoryItem = emptyEditor
            End If
        End If
        If (e.Column.FieldName = "Stand am") Then
            If (IsDBNull(e.Node.GetValue("Stand am"))) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If (e.Column.FieldName = "Nettorisiko") Then
            If Not CBool(e.Node.GetValue("NettoRisikoVorhanden")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If (e.Column.FieldName = "NA") Or (e.Column.FieldName = "Ja") Or (e.Column.FieldName = "Nein") Then
            If Not CBool(e.Node.GetValue("NAVorhanden")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        ' "Stand am", "Wiederaufnahme am" and "Kontrolle am" are also blanked here whenever
        ' KontrolleVorhanden is False, even when a date is set.
        If (e.Column.FieldName = "Stand am") Or (e.Column.FieldName = "Wiederaufnahme am") Or (e.Column.FieldName = "Wiederaufnahme durch") Or (e.Column.FieldName = "Kontrolle am") Or (e.Column.FieldName = "Kontrolle durch") Then
            If Not CBool(e.Node.GetValue("KontrolleVorhanden")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the document of the node stored by the last mouse down in a FrmWord window. A zero or
    ''' negative ArbeitshilfeID opens nothing.
    ''' </summary>
    Private Sub openAH()
        Dim LevelNode As TreeListNode
        LevelNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo
        hitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(Control.MousePosition))

        Dim Arbeitshilfe_ID As Integer = LevelNode.GetValue("ArbeitshilfeID")

        If Arbeitshilfe_ID > 0 Then

            Dim myAH As New Arbeitshilfe(Arbeitshilfe_ID, frmStart.angemeldeterBenutzer)
            Dim wordForm As New FrmWord(myAH, True)
            wordForm.Show()
        End If
    End Sub
    ''' <summary>
    ''' A double-click is preceded by mouse downs, so by now _klicked_NodeID points at the
    ''' double-clicked node.
    ''' </summary>
    Private Sub TreeList1_DoubleClick(sender As Object, e As EventArgs) Handles TreeList1.DoubleClick
        openAH()
    End Sub

    ''' <summary>
    ''' Records the node under the cursor. On a right click, it also sets the menu entries for that
    ''' node and opens the popup at the screen cursor position.
    ''' </summary>
    Private Sub TreeList1_MouseDown(sender As Object, e As MouseEventArgs) Handles TreeList1.MouseDown
        Dim tl As TreeList
        tl = TryCast(sender, TreeList)
        Dim nodeIndex As Integer
        Dim hitInfo As TreeListHitInfo
        hitInfo = tl.CalcHitInfo(e.Location)
        If hitInfo.Node IsNot Nothing Then
            nodeIndex = tl.GetNodeIndex(hitInfo.Node)
            _klicked_NodeID = hitInfo.Node.Id
            _klicked_NodeIndex = nodeIndex
        End If
        Try
            Dim LevelNode As TreeListNode
            LevelNode = tl.FindNodeByID(_klicked_NodeID)
            ' When no stored ID resolves to a node, reading the value throws, and the catch below
            ' shows the message.
            Dim Arbeitshilfe_ID As Integer = LevelNode.GetValue("ArbeitshilfeID")

            If e.Button = Windows.Forms.MouseButtons.Right Then
                Dim info As TreeListViewInfo
                info = tl.ViewInfo

                Dim ri As RowInfo = info.GetRowInfoByPoint(e.Location)

                ' No menu opens when the point has no row info, for example over the header.
                If ri IsNot Nothing Then

                    Dim tp As Point = MousePosition

                    If Not IsDBNull(LevelNode.GetValue("istSchreibgeschuetzt")) Then
                        ' The value goes through ToString and CBool, so "True" becomes 1 and
                        ' "False" becomes 0. For 1, Delete and Edit are hidden and only Add stays
                        ' visible.
                        Dim istschreibgeschuetzt As Int16 = Convert.ToInt16(CBool(LevelNode.GetValue("istSchreibgeschuetzt").ToString()))
                        If istschreibgeschuetzt = 1 Then
                            Me.BarButtonItemDeleteRow.BeginUpdate()
                            Me.BarButtonItemDeleteRow.Visibility = BarItemVisibility.Never 'Unvisible - nicht sichtbar
                            Me.BarButtonItemDeleteRow.EndUpdate()
                            Me.BarButtonItemEdit.BeginUpdate()
                            Me.BarButtonItemEdit.Visibility = BarItemVisibility.Never 'Unvisible - nicht sichtbar
                            Me.BarButtonItemEdit.EndUpdate()
                            Me.BarButtonItemAddData.BeginUpdate()
                            Me.BarButtonItemAddData.Visibility = BarItemVisibility.Always 'Always - sichtbar
                            Me.BarButtonItemAddData.EndUpdate()

                        Else
                            Me.BarButtonItemDeleteRow.BeginUpdate()
                            Me.BarButtonItemDeleteRow.Visibility = BarItemVisibility.Always 'Always - sichtbar
                            Me.BarButtonItemDeleteRow.EndUpdate()
                            Me.BarButtonItemEdit.BeginUpdate()
                            Me.BarButtonItemEdit.Visibility = BarItemVisibility.Always 'Always - sichtbar
                            Me.BarButtonItemEdit.EndUpdate()
                            Me.BarButtonItemAddData.BeginUpdate()
                            Me.BarButtonItemAddData.Visibility = BarItemVisibility.Always 'Always - sichtbar
                            Me.BarButtonItemAddData.EndUpdate()
                        End If

                    Else
                        Me.BarButtonItemDeleteRow.BeginUpdate()
                        Me.BarButtonItemDeleteRow.Visibility = BarItemVisibility.Always 'Always - sichtbar
                        Me.BarButtonItemDeleteRow.EndUpdate()
                        Me.BarButtonItemEdit.BeginUpdate()
                        Me.BarButtonItemEdit.Visibility = BarItemVisibility.Always 'Always - sichtbar
                        Me.BarButtonItemEdit.EndUpdate()
                        Me.BarButtonItemAddData.BeginUpdate()
                        Me.BarButtonItemAddData.Visibility = BarItemVisibility.Always 'Always - sichtbar
                        Me.BarButtonItemAddData.EndUpdate()
                        Me.BarButtonItemAddData.BeginUpdate()
                        Me.BarButtonItemAddData.Visibility = BarItemVisibility.Always 'Always - sichtbar
                        Me.BarButtonItemAddData.EndUpdate()
                    End If

                    PopupMenu1.ShowPopup(tp)

                End If

            ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
                Dim n As Integer
                Dim ht As TreeListHitInfo
                ht = tl.CalcHitInfo(e.Location)
                If ht.Node IsNot Nothing Then
                    n = tl.GetNodeIndex(ht.Node)
                    _klicked_NodeID = ht.Node.Id
                    _klicked_NodeIndex = n
                End If
            End If

        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TreeList1_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TreeList1.GetSelectImage
        If TreeList1.IsAutoFilterNode(e.Node) Then
            Return
        End If
        ' Uses the row's Sichtbar value directly as the image index, so 0 and 1 pick the first and
        ' second image. The auto-filter row has no such value and is skipped.
        e.NodeImageIndex = e.Node.GetValue("Sichtbar") 'Wert ist 1=Sichtbar oder 0 = unsichtbar
    End Sub


    ''' <summary>
    ''' Draws the Titel cell itself: the Sichtbar image as a 16×16 icon at (10,14) inside the cell,
    ''' with the text moved 35 px to the right. A negative index returns early, which leaves the
    ''' cell to the default drawing.
    ''' </summary>
    Private Sub TreeListGARRIBEXEdit_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TreeList1.CustomDrawNodeCell
        If e.Column.FieldName = "Titel" Then
            Dim imageIndex As Integer = Convert.ToInt16(e.Node.GetValue("Sichtbar"))
            If imageIndex < 0 Then Return
            e.Appearance.DrawBackground(e.Cache, e.Bounds)
            e.Graphics.DrawImage(ImageCollection1.Images(imageIndex), New Rectangle(New Point(e.Bounds.Location.X + 10, e.Bounds.Location.Y + 14), New Size(16, 16)))
            Dim r As New Rectangle(e.Bounds.Left + 35, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)
            e.Appearance.DrawString(e.Cache, e.CellText, r)
            e.Handled = True
        End If

    End Sub

    Private Sub BarButtonItemOpem_ItemClick(sender As Object, e As ItemClickEventArgs)
        openAH()
    End Sub


    ''' <summary>
    ''' Hides every node the operation yields for each selected node. It sets Sichtbar to 0 in the
    ''' tree and redraws the Titel cell. It then sends one UPDATE per selected node and afterwards
    ''' refills the dataset inside a view state save and restore.
    ''' </summary>
    Private Sub BarButtonItemKontrolle_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemUnVisibleRow.ItemClick
        For Each node As TreeListNode In TreeList1.Selection

            Dim operation As New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeList1.NodesIterator.DoOperation(operation)

            Dim listAllIDStr As String = String.Empty

            For Each knotenID As Integer In Me.nodeIDsToDelete
                Dim currentNode As TreeListNode = TreeList1.FindNodeByFieldValue(ID, CInt(knotenID.ToString()))
                currentNode.SetValue("Sichtbar", 0)
                ' The IDs are built as "5,7," and TrimEnd removes the final comma, so the SQL IN
                ' list becomes "5,7".
                listAllIDStr += knotenID.ToString() + ","
                TreeList1.RefreshCell(currentNode, TreeList1.Columns("Titel"))

            Next
            UpdateDB_SetVisibilityNodeByList(listAllIDStr.TrimEnd(","), False)

        Next

        treeListViewState.SaveState()
        TreeList1.RefreshDataSource()

        View_IxleRen_IndividuelTableAdapter1.Fill(IxleRenDataSet5.View_IxleRen_Individuel)
        treeListViewState.LoadState()
    End Sub

    ''' <summary>
    ''' Same steps as the hide handler, but it sets Sichtbar to 1 and writes True. It does not
    ''' refill the dataset afterwards, so only the tree's in-memory values and the database change.
    ''' </summary>
    Private Sub BarButtonItemVISIBLE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemVisibleRow.ItemClick
        For Each node As TreeListNode In TreeList1.Selection

            Dim MarkInvisible As Boolean = False

            Dim operation As New MyNodesOperation(node, ID, nodeIDsToDelete)
            TreeList1.NodesIterator.DoOperation(operation)
            Dim listAllIDStr As String = String.Empty


            For Each knotenID As Integer In Me.nodeIDsToDelete
                MarkInvisible = False
                Dim currentNode As TreeListNode = TreeList1.FindNodeByFieldValue(ID, CInt(knotenID.ToString()))
                currentNode.SetValue("Sichtbar", 1)
                listAllIDStr += knotenID.ToString() + ","
                TreeList1.RefreshCell(currentNode, TreeList1.Columns("Titel"))

            Next
            UpdateDB_SetVisibilityNodeByList(listAllIDStr.TrimEnd(","), True)

        Next

    End Sub

    ''' <summary>
    ''' Sets Sichtbar for every ID in a comma-separated list with one UPDATE. Convert.ToInt32 turns
    ''' True into 1 and False into 0. Errors are shown in a message box and not passed on.
    ''' </summary>
    Private Sub UpdateDB_SetVisibilityNodeByList(DB_ID As String, makeitVisible As Boolean)
        Dim conString As String
        Dim sql As String
        conString = Settings.Default.IXLEREN_ConnectionString
        sql = String.Format("Update TreeViewIxleRen set [Sichtbar] = {0} where [ID] in({1})", Convert.ToInt32(makeitVisible), DB_ID)

        Using con As New SqlConnection(conString)
            Using cmd As New SqlCommand(sql)
                cmd.Connection = con
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Setzen der Sichtbarkeit der Knotenpunkte (Fehler:" & ex.Message & ").",
                    MsgBoxStyle.Critical, "Fehler")
                Finally
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Deletes the row of the clicked node from TreeViewIxleRen, matched on its ID field and not on
    ''' the tree node ID. Nodes with children are refused, so children must be deleted first. The
    ''' tree reloads whether or not the DELETE succeeded.
    ''' </summary>
    Private Sub BarButtonItemRe_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemDeleteRow.ItemClick
        Dim LevelNode As TreeListNode
        LevelNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo
        hitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(System.Windows.Forms.Control.MousePosition))
        Dim ID_Tree As Integer = LevelNode.GetValue(ID)

        If Not LevelNode.HasChildren Then
            Dim conString As String
            Dim sql As String
            conString = Settings.Default.IXLEREN_ConnectionString
            sql = String.Format("Delete from TreeViewIxleRen where ID ={0}", ID_Tree)
            ' ausführen
            Using con As New SqlConnection(conString)
                Using cmd As New SqlCommand(sql)
                    cmd.Connection = con
                    Try
                        con.Open()
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Loschen der Zeile (Fehler:" & ex.Message & ").",
                        MsgBoxStyle.Critical, "Fehler")
                    Finally
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                    End Try
                End Using
            End Using
            reloadTreelist()
        Else
            MsgBox("Bitte vorher alle Unterpunkte löschen", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Opens the clicked node for editing. A non-zero RefTCMSAHID loads that document with the
    ''' extra constructor flags and IstNeu set to False. Otherwise a non-zero ArbeitshilfeID loads
    ''' that document with IstNeu set to True. When both are 0, nothing opens.
    ''' </summary>
    Private Sub BarButtonItemEdit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemEdit.ItemClick
        Dim LevelNode As TreeListNode
        LevelNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim Arbeitshilfe_ID As Integer = LevelNode.GetValue("ArbeitshilfeID")
        Dim RefTCMSAHID As Integer = LevelNode.GetValue("RefTCMSAHID")
        Dim AH As Arbeitshilfe

        If RefTCMSAHID = 0 Then

            If Arbeitshilfe_ID = 0 Then
                Exit Sub
            Else


                AH = New Arbeitshilfe(Arbeitshilfe_ID, frmStart.angemeldeterBenutzer)
                AH.IstNeu = True

            End If

        Else
            AH = New Arbeitshilfe(RefTCMSAHID, frmStart.angemeldeterBenutzer, False, True)
            AH.IstNeu = False


        End If

        AH.ausTCMSAHLaden = True

        ' The control passes itself to the form, and aktualisieren is Friend, so the form can set
        ' it. Show does not wait for the form to close, so the flag below is read as it stands at
        ' that moment.
        Dim wordForm As New FrmWord(AH, Me)
        wordForm.Show()
        If Me.aktualisieren Then
            reloadTreelist()
        End If

    End Sub


    ''' <summary>
    ''' Handles only nodes with a non-zero RefTCMSAHID. For them, every cell's background is drawn,
    ''' but e.Handled is set only for Titel. On Titel, istFreigegeben picks the 24×24 icon: "True"
    ''' gives 1, while "False" or NULL gives 0. The display text starts 45 px in.
    ''' </summary>
    Private Sub TreeList1_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TreeList1.CustomDrawNodeCell
        Dim imageIndex As Integer = 0

        Dim RefTCMSAHID As Integer = e.Node.GetValue("RefTCMSAHID")

        If RefTCMSAHID = 0 Then
            Exit Sub
        End If
        e.Appearance.DrawBackground(e.Cache, e.Bounds)

        If e.Column.FieldName = "Titel" Then
            If Not IsDBNull(e.Node.GetValue("istFreigegeben")) Then
                imageIndex = Convert.ToInt16(CBool(e.Node.GetValue("istFreigegeben").ToString()))
            End If
            e.Cache.DrawImage(ImageCollection1.Images(imageIndex), New Rectangle(New Point(e.Bounds.Location.X + 8, e.Bounds.Location.Y + 10), New Size(24, 24)))
            Dim r As New Rectangle(e.Bounds.Left + 45, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)
            e.Appearance.DrawString(e.Cache, e.Node.GetDisplayText("Titel"), r)
            e.Handled = True
        End If
    End Sub

    Private Function getSortierString(SortierAusdruck As String) As String
        Dim result As String

        Dim temp As String = ""
        Dim number As Integer = 0
        Dim MySortausdruck As String = ""


        Try
            Dim SplitWords As String() = SortierAusdruck.Split(".")

            For i As Integer = 0 To SplitWords.Count - 1


                If IsNumeric(SplitWords(i)) Then
                    number = Convert.ToInt32(SplitWords(i))
                    temp = number.ToString("000")
                    MySortausdruck = MySortausdruck & CInt(temp).ToString("000") & "."

                End If


            Next
            result = MySortausdruck & "000"
            Return result

        Catch ex As Exception
            MsgBox("Halt: " & ex.Message)
            ' The only path that returns "", which tells the caller to skip the row.
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Walks up from the given node until a RefParentID other than "0" is found, and writes it into
    ''' RefID. Example: if the node has 0 and its parent has 12, RefID becomes 12. When the walk
    ''' passes the root without a match, RefID keeps the caller's value.
    ''' </summary>
    Private Sub getRefID(ByVal parentNode As TreeListNode, ByRef RefID As Integer)
        If parentNode Is Nothing Then
            Exit Sub
        End If

        If parentNode.GetValue("RefParentID") <> "0" Then
            RefID = parentNode.GetValue("RefParentID")
        Else
            getRefID(parentNode.ParentNode, RefID)
        End If
    End Sub

    ''' <summary>
    ''' Opens the add dialog for the clicked node inside a modal shadow form sized and placed like
    ''' the parent form. Nothing opens when no ancestor has a RefParentID, and the tree reloads only
    ''' when the dialog asks for it.
    ''' </summary>
    Private Sub BarButtonItemAddLine_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAddLine.ItemClick
        Dim LevelNode As TreeListNode
        LevelNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo
        hitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(System.Windows.Forms.Control.MousePosition))
        Dim ID_Tree As Integer = LevelNode.GetValue(ID)
        Dim Referenz As String = LevelNode.GetValue("Referenz").ToString
        Dim Titel As String = LevelNode.GetValue("Titel").ToString
        Dim listRefTCMSAHID As New List(Of Integer)

        Dim RefTCMSAHID As Integer = 0
        getRefID(LevelNode, RefTCMSAHID) 'RefTCMSAHID sind übergeordnete AHs

        If RefTCMSAHID = 0 Then Exit Sub

        Dim db_add = New UCIxleRen_EDIT_AddData(ID_Tree, Referenz, Titel, RefTCMSAHID)

        Dim shadowForm As New ShaddowForm(db_add, Me.ParentForm.Size, Me.ParentForm.Location)

        shadowForm.ShowDialog()

        If db_add.ListeAktualisieren Then
            reloadTreelist()
        End If

    End Sub

End Class
