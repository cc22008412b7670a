' The user control lists the rows of View_IxleRen in a banded DevExpress TreeList and lets the
' user open, stamp a check on, re-edit or view the history of the Arbeitshilfe behind a row. The
' constructor fills the dataset, Load sets band widths and view options, and three TreeList events
' style, blank or custom-draw each cell from flag columns of the same row. MouseDown stores the
' clicked node's Id in _klicked_NodeID, and the double-click and every popup-menu handler find
' their node again through that field, so they act on whatever node MouseDown last recorded.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.ViewInfo

Public Class UCIxleRen

    ''' <summary>
    ''' Id of the node last hit by MouseDown; it stays unchanged when a click lands outside any
    ''' node.
    ''' </summary>
    Private _klicked_NodeID As Int32 = 0
    ''' <summary>
    ''' Bare RepositoryItem handed out by CustomNodeCellEdit so that a cell renders no value;
    ''' created and registered with the TreeList in Load.
    ''' </summary>
    Private emptyEditor As RepositoryItem
    ''' <summary>
    ''' Created lazily from the first bold cell's font and shared by all bold cells, then released
    ''' in the Disposed handler.
    ''' </summary>
    Private boldFont As Font
    ''' <summary>
    ''' Value from GetNodeIndex for the clicked node, stored together with _klicked_NodeID.
    ''' </summary>
    Private _klicked_NodeIndex As Int32 = 0
    ''' <summary>
    ''' Read right after FrmWord is shown from the Edit menu item; when True the tree is reloaded.
    ''' Friend, so other code in the assembly can set it.
    ''' </summary>
    Friend aktualisieren As Boolean = False

    ''' <summary>
    ''' Filling the dataset right after InitializeComponent gives the bound TreeList its rows before
    ''' Load expands them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Me.View_IxleRenTableAdapter2.Fill(Me.IxleRenDataSet4.View_IxleRen)
    End Sub
    ''' <summary>
    ''' The five answer columns are painted light grey (alpha 240) when NAVorhanden is False and
    ''' white otherwise; CustomNodeCellEdit blanks the same cells under the same flag, so grey marks
    ''' cells that show nothing.
    ''' </summary>
    Private Sub TreeList1_NodeCellStyle(ByVal sender As Object, ByVal e As GetCustomNodeCellStyleEventArgs) Handles TreeList1.NodeCellStyle
        If (e.Column.FieldName = "NA" Or e.Column.FieldName = "Ja" Or e.Column.FieldName = "Nein" Or e.Column.FieldName = "ZF_J" Or e.Column.FieldName = "ZF_N") Then
            If CType(e.Node.GetValue("NAVorhanden"), Boolean) = False Then
                e.Appearance.BackColor = (System.Drawing.Color.FromArgb(240, 240, 240, 240))
            Else
                e.Appearance.BackColor = (System.Drawing.Color.White)
            End If
        End If

        ' The DBNull test must come first because CType of DBNull to Boolean throws
        ' InvalidCastException.
        If IsDBNull(e.Node.GetValue("isBold")) Then
            Exit Sub
        End If

        If CType(e.Node.GetValue("isBold"), Boolean) Then
            If boldFont Is Nothing Then boldFont = New Font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.Font = boldFont
        End If
        If CType(e.Node.GetValue("isBold"), Boolean) Then

        End If

    End Sub

    ''' <summary>
    ''' Runs once after construction, so the dataset is already filled when the tree is expanded and
    ''' the layout is set.
    ''' </summary>
    Private Sub UCIxleRen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        TreeList1.ExpandToLevel(2)

        ' The editor must be in RepositoryItems before CustomNodeCellEdit assigns it to cells.
        emptyEditor = New RepositoryItem()
        TreeList1.RepositoryItems.Add(emptyEditor)

        Dim family As New FontFamily("Verdana")
        Dim font_bold As New Font(family, 9, FontStyle.Bold)
        Dim font_regular As New Font(family, 9, FontStyle.Regular)

        ' The tree is read-only with whole-row focus; all actions go through double-click and the
        ' popup menu, with the built-in menus switched off.
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TreeList1.OptionsView.FocusRectStyle = DrawFocusRectStyle.RowFocus

        Me.TreeList1.OptionsMenu.EnableColumnMenu = False
        Me.TreeList1.OptionsMenu.EnableFooterMenu = False
        Me.TreeList1.OptionsMenu.EnableNodeMenu = False

        Me.TreeList1.Appearance.Row.Font = font_regular
        ' A row height of 45 leaves room for the 24 px status image that CustomDrawNodeCell draws
        ' 10 px below the cell top.
        Me.TreeList1.RowHeight = 45

        ' This width is replaced a few lines below by the computed sum.
        TreeList1.Bands(0).Width = 200

        ' Base widths in pixels; every band width below is a sum of these.
        Dim wReferenz As Int32 = 180
        Dim wJa As Int32 = 110
        Dim WKW As Int32 = 60

        ' The GARRIBEX Board band is fixed at 180 + 6 × 110 = 840 px: Referenz is pinned to 180, and
        ' Titel gets at least 660.
        TreeList1.Bands(0).Width = wReferenz + wJa + wJa + wJa + wJa + wJa + wJa
        TreeList1.Bands(0).OptionsBand.FixedWidth = True
        TreeList1.Columns(0).MinWidth = wReferenz
        TreeList1.Columns(0).MaxWidth = wReferenz
        TreeList1.Columns(1).MinWidth = wJa + wJa + wJa + wJa + wJa + wJa

        ' Band 1 is 180 + 110 + 180 + 60 + 60 = 590 px, and band 2 below is 180 + 110 = 290 px;
        ' neither can be resized by the user.
        TreeList1.Bands(1).Width = wReferenz + wJa + wReferenz + WKW + WKW
        TreeList1.Bands(1).OptionsBand.FixedWidth = True
        TreeList1.Bands(1).OptionsBand.AllowSize = False

        TreeList1.Bands(2).Width = wReferenz + wJa
        TreeList1.Bands(2).OptionsBand.FixedWidth = True
        TreeList1.Bands(2).OptionsBand.AllowSize = False

        ' Column 7 is pinned to 140 px by equal min and max widths.
        TreeList1.Columns(7).MinWidth = 140
        TreeList1.Columns(7).MaxWidth = 140
        TreeList1.Columns("Wiederaufnahme am").Width = 180

    End Sub

    ''' <summary>
    ''' Refills the bound table, lets RefreshDataSource rebuild the nodes, then applies the same
    ''' ExpandToLevel(2) as Load. Public so other forms can ask for a refresh.
    ''' </summary>
    Public Sub reloadTreelist()

        Me.View_IxleRenTableAdapter2.Fill(Me.IxleRenDataSet4.View_IxleRen)

        TreeList1.RefreshDataSource()
        TreeList1.ExpandToLevel(2)

    End Sub
    ''' <summary>
    ''' Assigning emptyEditor leaves a cell blank. The checks are independent and any match blanks
    ''' the cell: for example "Kontrolle am" holding a date is still blanked when KontrolleVorhanden
    ''' is False, and is blanked when null even if KontrolleVorhanden is True.
    ''' </summary>
    Private Sub TreeList1_CustomNodeCellEdit(ByVal sender As Object, ByVal e As GetCustomNodeCellEditEventArgs) Handles TreeList1.CustomNodeCellEdit
        If e.Column.FieldName = "Wiederaufnahme am" Then
            If IsDBNull(e.Node.GetValue("Wiederaufnahme am")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If e.Column.FieldName = "Kontrolle am" Then
            If IsDBNull(e.Node.GetValue("Kontrolle am")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If e.Column.FieldName = "Stand am" Then
            If IsDBNull(e.Node.GetValue("Stand am")) Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If e.Column.FieldName = "Nettorisiko" Then
            If CType(e.Node.GetValue("NettoRisikoVorhanden"), Boolean) = False Then
                e.RepositoryItem = emptyEditor
            End If
        End If

        If (e.Column.FieldName = "NA" Or e.Column.FieldName = "Ja" Or e.Column.FieldName = "Nein" Or e.Column.FieldName = "ZF_J" Or e.Column.FieldName = "ZF_N") Then
            If CType(e.Node.GetValue("NAVorhanden"), Boolean) = False Then
                e.RepositoryItem = emptyEditor
            End If
        End If
        If (e.Column.FieldName = "Stand am" Or e.Column.FieldName = "Wiederaufnahme am" Or e.Column.FieldName = "Wiederaufnahme durch" Or e.Column.FieldName = "Kontrolle am" Or e.Column.FieldName = "Kontrolle durch") Then
            If CType(e.Node.GetValue("KontrolleVorhanden"), Boolean) = False Then
                e.RepositoryItem = emptyEditor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by double-click and the Open menu item. A positive ArbeitshilfeID loads that
    ''' Arbeitshilfe for frmStart.angemeldeterBenutzer and shows it in a non-modal FrmWord with the
    ''' extra True argument; zero or negative ids do nothing.
    ''' </summary>
    Private Sub openAH()
        Dim XLNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(MousePosition))

        Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)
        If X_AHID <= 0 Then
        Else

            Dim X_Arbeitshilfe As New Arbeitshilfe(X_AHID, frmStart.angemeldeterBenutzer)
            Dim F_Word = New FrmWord(X_Arbeitshilfe, Me, True)
            F_Word.Show()
        End If


    End Sub

    ''' <summary>
    ''' Depends on MouseDown of the same click having already stored the node Id.
    ''' </summary>
    Private Sub TreeList1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles TreeList1.DoubleClick
        openAH()
    End Sub
    ''' <summary>
    ''' Records the node under the pointer before anything else, so the menu handlers that run later
    ''' read the right node.
    ''' </summary>
    Private Sub TreeList1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeList1.MouseDown
        Dim edit As TreeList = TryCast(sender, TreeList)
        ' Determine the clicked element.
        Dim info As TreeListHitInfo = edit.CalcHitInfo(e.Location)

        If info.Node IsNot Nothing Then
            ' Get the pressed node's index.
            Dim indx As Integer = edit.GetNodeIndex(info.Node)
            _klicked_NodeID = info.Node.Id
            _klicked_NodeIndex = indx
        End If

        Try
            ' A failing lookup or cast here is caught and shown as a message box rather than
            ' propagated.
            Dim XLNode = edit.FindNodeByID(_klicked_NodeID)

            Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)

            If e.Button = MouseButtons.Right Then
                Dim view As TreeListViewInfo

                view = edit.ViewInfo
                Dim row = view.GetRowInfoByPoint(e.Location)
                ' The popup opens only over a row whose ArbeitshilfeID is not 0. Re, Edit,
                ' Kontrolle and OpenHistorie are hidden before every popup, and this class never
                ' makes them visible again.
                If Not (row Is Nothing) And X_AHID <> 0 Then

                    ' MousePosition is in screen coordinates, the form ShowPopup expects.
                    Dim pt As Point = MousePosition
                    Me.BarButtonItemRe.BeginUpdate()
                    Me.BarButtonItemRe.Visibility = BarItemVisibility.Never
                    Me.BarButtonItemRe.EndUpdate()
                    Me.BarButtonItemEdit.BeginUpdate()
                    Me.BarButtonItemEdit.Visibility = BarItemVisibility.Never
                    Me.BarButtonItemEdit.EndUpdate()
                    Me.BarButtonItemKontrolle.BeginUpdate()
                    Me.BarButtonItemKontrolle.Visibility = BarItemVisibility.Never

                    Me.BarButtonItemKontrolle.EndUpdate()
                    Me.BarButtonItemOpenHistorie.BeginUpdate()
                    Me.BarButtonItemOpenHistorie.Visibility = BarItemVisibility.Never
                    Me.BarButtonItemOpenHistorie.EndUpdate()

                    PopupMenu1.ShowPopup(pt)

                End If
            ElseIf e.Button = MouseButtons.Left Then


                ' The left-button branch repeats the hit test and stores the same node Id and
                ' index.
                Dim edit1 As TreeList = TryCast(sender, TreeList)
                ' Determine the clicked element.
                Dim info1 As TreeListHitInfo = edit1.CalcHitInfo(e.Location)

                If info1.Node IsNot Nothing Then
                    ' Get the pressed node's index.
                    Dim indx1 As Integer = edit1.GetNodeIndex(info1.Node)
                    _klicked_NodeID = info1.Node.Id
                    _klicked_NodeIndex = indx1
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BarButtonItemOpem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpen.ItemClick
        openAH()
    End Sub

    ''' <summary>
    ''' Stamps the current time and GeöffnetVon as the check, persists both with UpdateKontrolle,
    ''' then writes them into the node and repaints only those two cells instead of reloading the
    ''' whole tree.
    ''' </summary>
    Private Sub BarButtonItemKontrolle_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemKontrolle.ItemClick
        Dim XLNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(MousePosition))
        Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)

        If X_AHID <= 0 Then

        Else
            Dim X_Arbeitshilfe As New Arbeitshilfe(X_AHID, frmStart.angemeldeterBenutzer)
            X_Arbeitshilfe.kontrolleAm = Now()

            X_Arbeitshilfe.Kontrollevon = X_Arbeitshilfe.GeöffnetVon

            X_Arbeitshilfe.UpdateKontrolle()
            XLNode.SetValue("Kontrolle am", X_Arbeitshilfe.kontrolleAm)
            XLNode.SetValue("Kontrolle durch", X_Arbeitshilfe.Kontrollevon)
            TreeList1.RefreshCell(XLNode, TreeList1.Columns("Kontrolle am"))
            TreeList1.RefreshCell(XLNode, TreeList1.Columns("Kontrolle durch"))
        End If
    End Sub


    ''' <summary>
    ''' Loads from RefTCMSAHID when it is non-zero (IstNeu False), otherwise from ArbeitshilfeID
    ''' (IstNeu True), and exits when both are 0. Example: RefTCMSAHID 0 and ArbeitshilfeID 12 loads
    ''' id 12 as new. The update always receives ArbeitshilfeID, even when the data came from
    ''' RefTCMSAHID, and the tree is reloaded afterwards.
    ''' </summary>
    Private Sub BarButtonItemRe_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRe.ItemClick
        Dim XLNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim hitInfo As TreeListHitInfo = TreeList1.CalcHitInfo(TreeList1.PointToClient(MousePosition))

        Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)
        Dim X_TCMSAHID As Integer = CType(XLNode.GetValue("RefTCMSAHID"), System.Int32)
        Dim X_Arbeitshilfe As Arbeitshilfe
        If X_TCMSAHID <> 0 Then
            X_Arbeitshilfe = New Arbeitshilfe(X_TCMSAHID, frmStart.angemeldeterBenutzer, False, True)
            X_Arbeitshilfe.IstNeu = False
        Else
            If X_AHID <> 0 Then
                X_Arbeitshilfe = New Arbeitshilfe(X_AHID, frmStart.angemeldeterBenutzer)
                X_Arbeitshilfe.IstNeu = True
            Else
                Exit Sub
            End If
        End If

        X_Arbeitshilfe.ausTCMSAHLaden = True
        X_Arbeitshilfe.istFreigegeben = False
        X_Arbeitshilfe.warFreigegeben = True
        X_Arbeitshilfe.AHStatus = Arbeitshilfe.DateiStatus.gespeichert

        X_Arbeitshilfe.UpdateDocinDB_ArbeitshilfenEDIT(X_AHID)
        X_Arbeitshilfe.SaveDocinDBhistory_Arbeitshilfen_GARRIBEXEdit()
        reloadTreelist()
    End Sub


    ''' <summary>
    ''' Uses the same source choice as the Re item but opens FrmWord for editing. Show returns at
    ''' once, so the reload depends on aktualisieren already being True when the form opens.
    ''' </summary>
    Private Sub BarButtonItemEdit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemEdit.ItemClick
        Dim XLNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)
        Dim X_TCMSAHID As Integer = CType(XLNode.GetValue("RefTCMSAHID"), System.Int32)

        Dim X_Arbeitshilfe As Arbeitshilfe

        If X_TCMSAHID <> 0 Then
            X_Arbeitshilfe = New Arbeitshilfe(X_TCMSAHID, frmStart.angemeldeterBenutzer, False, True)
            X_Arbeitshilfe.IstNeu = False

        Else
            If X_AHID <> 0 Then
                X_Arbeitshilfe = New Arbeitshilfe(X_AHID, frmStart.angemeldeterBenutzer)
                X_Arbeitshilfe.IstNeu = True
            Else
                Exit Sub
            End If
        End If
        X_Arbeitshilfe.ausTCMSAHLaden = True
        Dim F_Word As New FrmWord(X_Arbeitshilfe, Me)
        F_Word.Show()

        If aktualisieren = True Then
            reloadTreelist()
        End If
    End Sub

    ''' <summary>
    ''' Only rows with a non-zero RefTCMSAHID are drawn here. For their Titel cell, image 0 or 1
    ''' from ImageCollection2 (istFreigegeben False or null gives 0, True gives 1) goes at an offset
    ''' of 8, 10, and the text starts 45 px in. Other cells of these rows get only the background,
    ''' and the default drawing follows.
    ''' </summary>
    Private Sub TreeList1_CustomDrawNodeCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TreeList1.CustomDrawNodeCell
        Dim APStatus As Integer = CInt(e.Node.GetValue("RefTCMSAHID"))
        Dim Imageindex As Integer = 0
        If APStatus <> 0 Then
            e.Appearance.DrawBackground(e.Cache, e.Bounds)

            If e.Column.FieldName = "Titel" Then
                If Not (IsDBNull(e.Node.GetValue("istFreigegeben"))) Then
                    ' The value is turned into text and parsed by CBool, so "True" gives index 1
                    ' and "False" gives 0.
                    Imageindex = Convert.ToInt16(CBool(e.Node.GetValue("istFreigegeben").ToString()))
                End If

                e.Cache.DrawImage(ImageCollection2.Images(Imageindex), New Rectangle(New Point(e.Bounds.Location.X + 8, e.Bounds.Location.Y + 10), New Size(24, 24)))
                Dim rect As New Rectangle(e.Bounds.Left + 45, e.Bounds.Y, e.Bounds.Width - 50, e.Bounds.Height)

                e.Appearance.DrawString(e.Cache, e.Node.GetDisplayText("Titel"), rect)
                e.Handled = True
            End If
        End If

    End Sub


    ''' <summary>
    ''' Shows the history of a positive ArbeitshilfeID in a modal frmHistorie and does nothing for
    ''' other ids.
    ''' </summary>
    Private Sub BarButtonItemOpenHistorie_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpenHistorie.ItemClick
        Dim XLNode = TreeList1.FindNodeByID(_klicked_NodeID)
        Dim XLANzeigename = XLNode.GetValue("Anzeigename")
        Dim X_AHID As Integer = CType(XLNode.GetValue("ArbeitshilfeID"), System.Int32)

        If X_AHID <= 0 Then
        Else
            Dim F = New frmHistorie(X_AHID)
            F.ShowDialog()
        End If

        Exit Sub

    End Sub


    ''' <summary>
    ''' Releases the shared bold font created in NodeCellStyle.
    ''' </summary>
    Private Sub UCIxleRen_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        If boldFont IsNot Nothing Then
            boldFont.Dispose()
            boldFont = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Repaints the control each time it receives focus.
    ''' </summary>
    Private Sub UCIxleRen_GotFocus(sender As System.Object, e As System.EventArgs) Handles Me.GotFocus
        Refresh()
    End Sub
End Class
