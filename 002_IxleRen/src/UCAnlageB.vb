' A user control that fills a banded grid from a dataset table adapter, styles it when it loads,
' and offers per-row actions through a context menu and double-click. Every action reads the
' focused row by column index: column 6 holds the ID used to build an Arbeitshilfe, and column 10
' holds the acknowledgement flag. The popup handler focuses the clicked row before the menu opens.
' The item handlers then write their results back into the focused row, so the grid shows the
' change without a reload.
Imports DevExpress.Utils
Imports DevExpress.Utils.DragDrop
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Win
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class UCAnlageB
    Public Sub New()
        InitializeComponent()

        ' Filling in the constructor means the grid has rows before Load styles it; reloadGridView
        ' repeats the same fill later.
        Me.TreeViewIxleRenAnlageBTableAdapter1.Fill(Me.IxleRenDataSet1.TreeViewIxleRenAnlageB)

    End Sub

    Private Sub UCAnlageB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One font family is shared by the bold band/group font and the regular cell/header font,
        ' all at size 11.
        Dim MyFont As New FontFamily("Verdana")
        Dim bandFont As New System.Drawing.Font(MyFont, 11, FontStyle.Bold)
        Dim cellfont As New System.Drawing.Font(MyFont, 11, FontStyle.Regular)

        Me.BandedGridView1.Bands(0).AppearanceHeader.Font = bandFont
        Me.BandedGridView1.BandPanelRowHeight = 60
        Me.BandedGridView1.Bands(1).AppearanceHeader.Font = bandFont
        Me.BandedGridView1.Bands(2).AppearanceHeader.Font = bandFont

        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus

        ' Change the height of Rows
        BandedGridView1.RowHeight = 45
        BandedGridView1.GroupRowHeight = 45

        ' change font of Group Row
        Me.BandedGridView1.Appearance.GroupRow.Font = bandFont

        ' change font of Data Rows
        Me.BandedGridView1.Appearance.Row.Font = cellfont
        Me.BandedGridView1.Appearance.Row.Options.UseFont = True

        ' change font of Column Header
        Me.BandedGridView1.ColumnPanelRowHeight = 45
        Me.BandedGridView1.Appearance.HeaderPanel.Font = cellfont

        Dim BreiteBänder1 As Integer = 150
        Dim BreiteBänder2 As Integer = 150

        ' Band widths are multiples of the 150 base: gridBand3 = 5*150 = 750, gridBand5 = 450,
        ' gridBand4 and gridBand2 = 300 each.
        gridBand3.Width = 5 * BreiteBänder1
        gridBand5.Width = 3 * BreiteBänder1
        gridBand4.Width = 2 * BreiteBänder1
        gridBand2.Width = 2 * BreiteBänder1

        Me.BandedGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.True

        ' Widths here look columns up by field name, while the handlers below use column indexes,
        ' so reordering columns affects only the handlers.
        Me.BandedGridView1.Columns("Titel").Width = 700
        Me.BandedGridView1.Columns("Referenz").Width = 100
        ' Wrapping works together with ColumnHeaderAutoHeight above, so this long header grows in
        ' height instead of being cut off at width 150.
        Me.BandedGridView1.Columns("Information_GL1").AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
        Me.BandedGridView1.Columns("Information_GL1").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Kenntnisnahme").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Stand am").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Wiederaufnahme durch").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Wiederaufnahme am").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Kontrolle durch").Width = BreiteBänder1
        Me.BandedGridView1.Columns("Kontrolle am").Width = BreiteBänder1


    End Sub

    Public Sub reloadGridView()
        Me.TreeViewIxleRenAnlageBTableAdapter1.Fill(Me.IxleRenDataSet1.TreeViewIxleRenAnlageB)
        ' RefreshDataSource makes the grid redraw from the refilled table.
        GridControl1.RefreshDataSource()
    End Sub


    Private Sub openAH()
        ' Arbeitshilfe öffnen und zur Anlage B registrieren
        Dim index As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(6)) 'ArbeitshilfeID
        ' AndAlso short-circuits, so CInt is never applied to a DBNull value; rows without a
        ' positive ID open nothing.
        If Not IsDBNull(index) AndAlso CInt(index) > 0 Then
            Dim ah As Arbeitshilfe = New Arbeitshilfe(CInt(index), frmStart.angemeldeterBenutzer)
            Dim frmWord As FrmWord = New FrmWord(ah, True)
            frmWord.Show()
        End If
    End Sub

    Private Sub BandedGridView1_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles BandedGridView1.PopupMenuShowing
        If e.HitInfo.InRow Then
            Dim grid As GridView = TryCast(sender, GridView)
            ' Focusing the clicked row first matters because every menu handler reads
            ' FocusedRowHandle, not the hit row.
            grid.FocusedRowHandle = e.HitInfo.RowHandle
            Dim menu As Point = Control.MousePosition

            ' The flag decides only whether the acknowledgement item (link 5) is offered.
            Dim kenntnis As Boolean = CBool(BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(10))) 'Kenntnisnahme

            Dim index As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(6)) 'ArbeitshilfeID
            ' The menu is shown only for rows whose ID is not DBNull and greater than 0; other
            ' rows get no menu at all.
            If Not IsDBNull(index) Then
                If CInt(index) > 0 Then
                    ' Links 1 and 4 are hidden on every popup.
                    PopupMenu1.ItemLinks(1).Visible = False ' Kontrolle
                    PopupMenu1.ItemLinks(4).Visible = False
                    PopupMenu1.ItemLinks(5).Visible = Not kenntnis 'Kenntnisnahme
                    PopupMenu1.ShowPopup(menu)
                End If
            End If

        End If
    End Sub

    Private Sub BarButtonItemKenntnisnahme_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemKenntnisnahme.ItemClick
        Dim index As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(6)) 'ArbeitshilfeID
        ' No DBNull check here because the popup handler only shows the menu for rows with a
        ' positive ID.
        If CInt(index) > 0 Then
            Dim ah As Arbeitshilfe = New Arbeitshilfe(CInt(index), frmStart.angemeldeterBenutzer)
            ah.UpdateKenntnisnahme()
            ' Writing 1 into column 10 locally makes the next popup hide the acknowledgement item
            ' without refilling the grid.
            BandedGridView1.SetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(10), 1)
        End If
    End Sub

    Private Sub BarButtonItemKontrolle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemKontrolle.ItemClick
        Dim index As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(6)) 'ArbeitshilfeID
        If CInt(index) > 0 Then
            Dim ah As Arbeitshilfe = New Arbeitshilfe(CInt(index), frmStart.angemeldeterBenutzer)
            ' The control is stamped with the current time and attributed to the Arbeitshilfe's
            ' GeöffnetVon before UpdateKontrolle stores it.
            ah.kontrolleAm = Now
            ah.Kontrollevon = ah.GeöffnetVon
            ah.UpdateKontrolle()
            ' Columns 4 and 8 receive the short date and the controller, so the row matches what
            ' was just saved.
            BandedGridView1.SetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(4), ah.kontrolleAm.ToShortDateString())
            BandedGridView1.SetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(8), ah.Kontrollevon)
        End If
    End Sub

    Private Sub BarButtonItemOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpen.ItemClick
        openAH()
    End Sub

    Private Sub BarButtonItemOpenHistorie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpenHistorie.ItemClick
        Dim index As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(6)) 'ArbeitshilfeID
        If CInt(index) > 0 Then
            Dim frm As frmHistorie = New frmHistorie(CInt(index))
            ' The history form is modal, so the control waits until it closes.
            frm.ShowDialog()
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' A double-click anywhere on the grid control opens the focused row through the same
        ' checks as the menu's open item.
        openAH()
    End Sub
End Class
