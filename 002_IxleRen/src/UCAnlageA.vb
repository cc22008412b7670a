' Loads a data set table into a banded DevExpress grid, styles it, and lets the user act on the
' item whose ID sits in column 10 of the focused row. The constructor and reloadGridView fill the
' table, and the Load handler then sets fonts and fixed widths. A right-click focuses the clicked
' row and shows the popup menu only when that ID is positive. Its Open item and a double-click
' open the item in FrmWord, and its Kontrolle item stores a check timestamp. Two cell handlers
' swap in emptyEditor and gray the three Aufgabenerfüllung columns on rows whose hatCBExtern
' converts to False.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class UCAnlageA

    ''' <summary>
    ''' Editor handed to CustomRowCellEdit for Aufgabenerfüllung cells on rows where hatCBExtern is
    ''' False, so those cells do not get their normal editor.
    ''' </summary>
    Private emptyEditor As New DevExpress.XtraEditors.Repository.RepositoryItem

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.TreeViewIxleRenAnlageATableAdapter1.Fill(Me.IxleRenDataSet1.TreeViewIxleRenAnlageA)

    End Sub

    ''' <summary>
    ''' Refills the same table the constructor filled, then calls RefreshDataSource so the grid
    ''' reads the new rows.
    ''' </summary>
    Public Sub reloadGridView()
        Me.TreeViewIxleRenAnlageATableAdapter1.Fill(Me.IxleRenDataSet1.TreeViewIxleRenAnlageA)
        GridControl1.RefreshDataSource()
        ' Later CustomRowCellEdit calls hand out this new instance instead of the previous one.
        emptyEditor = New DevExpress.XtraEditors.Repository.RepositoryItem
    End Sub


    Private Sub UCAnlageA_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim verdanaFamily As FontFamily = New FontFamily("Verdana")
        Dim boldFont As Font = New Font(verdanaFamily, 11, FontStyle.Bold)
        Dim regularFont As Font = New Font(verdanaFamily, 11, FontStyle.Regular)

        Dim fontFamilyArialBold As FontFamily = New FontFamily("Arial")
        Dim boldFontArial8 As Font = New Font(fontFamilyArialBold, 8, FontStyle.Bold)


        ' Bands are addressed by index here, so reordering bands in the designer changes which
        ' headers get the bold font; gridBand6 is set by name.
        BandedGridView1.Bands(0).AppearanceHeader.Font = boldFont
        BandedGridView1.BandPanelRowHeight = 45
        BandedGridView1.Bands(1).AppearanceHeader.Font = boldFont
        BandedGridView1.Bands(2).AppearanceHeader.Font = boldFont
        gridBand6.AppearanceHeader.Font = boldFont
        BandedGridView1.Bands(3).AppearanceHeader.Font = boldFont

        BandedGridView1.OptionsBehavior.Editable = False
        BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        BandedGridView1.FocusRectStyle = DrawFocusRectStyle.RowFocus
        BandedGridView1.RowHeight = 45
        BandedGridView1.GroupRowHeight = 45
        BandedGridView1.Appearance.GroupRow.Font = boldFont
        BandedGridView1.Appearance.Row.Font = regularFont
        BandedGridView1.Appearance.Row.Options.UseFont = True
        BandedGridView1.ColumnPanelRowHeight = 45
        BandedGridView1.Appearance.HeaderPanel.Font = boldFont
        ' Columns 4, 6 and 8 are picked by position, so their 60-pixel width follows the
        ' designer's column order.
        BandedGridView1.Columns(4).Width = 60
        BandedGridView1.Columns(6).Width = 60
        BandedGridView1.Columns(8).Width = 60

        Dim controlWidth As Integer = 180
        Dim standardWidth As Integer = 180
        ' 180 * 3 + 10 = 550, the same total as the 190 + 180 + 180 given to the three
        ' Aufgabenerfüllung columns below.
        BandedGridView1.Bands(1).Width = standardWidth + standardWidth + standardWidth + 10
        BandedGridView1.Bands(1).OptionsBand.FixedWidth = True
        BandedGridView1.Bands(1).OptionsBand.AllowSize = False

        ' 180 + 180 + 180 = 540, the same total as the widths given to "Stand am", "Wiederaufnahme
        ' am" and "Wiederaufnahme durch".
        BandedGridView1.Bands(2).Width = controlWidth + controlWidth + standardWidth
        BandedGridView1.Bands(2).OptionsBand.FixedWidth = True
        BandedGridView1.Bands(2).OptionsBand.AllowSize = False

        BandedGridView1.Columns("Referenz").Width = controlWidth
        BandedGridView1.Columns("Referenz").OptionsColumn.FixedWidth = True
        BandedGridView1.Columns("AufgabenerfüllungIntern").Width = standardWidth + 10
        BandedGridView1.Columns("AufgabenerfüllungIntern").OptionsColumn.FixedWidth = True
        BandedGridView1.Columns("AufgabenerfüllungExtern").Width = standardWidth
        BandedGridView1.Columns("AufgabenerfüllungExtern").OptionsColumn.FixedWidth = True
        BandedGridView1.Columns("AufgabenerfüllungExternName").Width = standardWidth
        BandedGridView1.Columns("AufgabenerfüllungExternName").OptionsColumn.FixedWidth = True
        BandedGridView1.Columns("Stand am").Width = controlWidth
        BandedGridView1.Columns("Wiederaufnahme am").Width = controlWidth
        BandedGridView1.Columns("Wiederaufnahme am").OptionsColumn.FixedWidth = True
        BandedGridView1.Columns("Wiederaufnahme durch").Width = standardWidth
        BandedGridView1.Columns("Wiederaufnahme durch").OptionsColumn.FixedWidth = True
        ' With auto width on, columns not marked FixedWidth, such as "Stand am", can be stretched
        ' to fill the view.
        BandedGridView1.OptionsView.ColumnAutoWidth = True


    End Sub

    ''' <summary>
    ''' Reads the ID from column 10 of the focused row and opens a form only for a non-null value
    ''' above zero. Zero, negative or DBNull values do nothing.
    ''' </summary>
    Private Sub openAH()
        Dim objArbeitshilfeID As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(10))

        If Not IsDBNull(objArbeitshilfeID) AndAlso CInt(objArbeitshilfeID) > 0 Then
            ' The item is built with the currently logged-in user from frmStart, and the form is
            ' shown modeless, so several can be open at once.
            Dim ah As New Arbeitshilfe(CInt(objArbeitshilfeID), frmStart.angemeldeterBenutzer)
            Dim wordForm As New FrmWord(ah, True)
            wordForm.Show()

        End If

    End Sub

#Region "Events"
    'Invoke PopupMenuShowing Event
    Private Sub BandedGridView1_PopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles BandedGridView1.PopupMenuShowing
        ' Clicks outside a data row show no menu.
        If e.HitInfo.InRow Then
            ' The row is focused before the ID is read, so the check below and the later menu
            ' actions work on the right-clicked row and not on the previously focused one.
            Dim view As GridView = TryCast(sender, GridView)

            ' select the focused row to match what you right-clicked
            view.FocusedRowHandle = e.HitInfo.RowHandle

            ' fire menu popup
            Dim mousePoint As Point = Control.MousePosition

            Dim tst As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(10))
            ' The menu appears only for a positive ID, so Open and Kontrolle are only reachable on
            ' rows that reference an item.
            If Not IsDBNull(tst) Then
                If CInt(tst) > 0 Then
                    PopupMenu1.ShowPopup(mousePoint)
                End If
            End If
        End If
    End Sub

    'Invoke Click Event to GridControl1
    Private Sub BarButtonItemOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpen.ItemClick
        openAH()
    End Sub

    ''' <summary>
    ''' Marks the focused row's item as checked: the time is Now and the checker is the item's
    ''' GeöffnetVon value. UpdateKontrolle writes this to the database.
    ''' </summary>
    Private Sub BarButtonItemKontrolle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemKontrolle.ItemClick
        Dim objArbeitshilfeID As Object = BandedGridView1.GetRowCellValue(BandedGridView1.FocusedRowHandle, BandedGridView1.Columns(10))

        If CInt(objArbeitshilfeID) > 0 Then
            Dim ah As New Arbeitshilfe(CInt(objArbeitshilfeID), frmStart.angemeldeterBenutzer)

            'UPDATE Datenbank
            ah.kontrolleAm = Now
            ah.Kontrollevon = ah.GeöffnetVon
            ah.UpdateKontrolle()
            'UPDATE GRIDCONTROL
            Me.BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("Kontrolle am"), Now)
            Me.BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("Kontrolle durch"), ah.Kontrollevon)
        End If

    End Sub

    ''' <summary>
    ''' For each of the three Aufgabenerfüllung columns, a False hatCBExtern replaces the cell
    ''' editor with emptyEditor. The empty Then branches leave the default editor on rows where it
    ''' is True.
    ''' </summary>
    Private Sub BandedGridView1_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles BandedGridView1.CustomRowCellEdit

        If e.Column.FieldName = "AufgabenerfüllungIntern" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then
            Else
                e.RepositoryItem = emptyEditor
            End If

        End If

        If e.Column.FieldName = "AufgabenerfüllungExtern" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then
            Else
                e.RepositoryItem = emptyEditor
            End If

        End If

        If e.Column.FieldName = "AufgabenerfüllungExternName" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then
            Else
                e.RepositoryItem = emptyEditor
            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the same hatCBExtern test as CustomRowCellEdit to gray those cells with RGB
    ''' 240,240,240.
    ''' </summary>
    Private Sub BandedGridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles BandedGridView1.RowCellStyle
        If e.Column.FieldName = "AufgabenerfüllungIntern" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then

            Else
                ' The focused row is skipped, so its focus highlight is not covered by the gray.
                If BandedGridView1.FocusedRowHandle <> e.RowHandle Then
                    e.Appearance.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
                End If
            End If

        End If

        If e.Column.FieldName = "AufgabenerfüllungExtern" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then

            Else
                If BandedGridView1.FocusedRowHandle <> e.RowHandle Then
                    e.Appearance.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
                End If
            End If

        End If


        If e.Column.FieldName = "AufgabenerfüllungExternName" Then

            If CBool(Me.BandedGridView1.GetRowCellValue(e.RowHandle, BandedGridView1.Columns("hatCBExtern"))) Then

            Else
                If BandedGridView1.FocusedRowHandle <> e.RowHandle Then
                    e.Appearance.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' A double-click anywhere on the grid opens the item of whichever row is focused, the same
    ''' path as the Open menu item.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        openAH()
    End Sub

#End Region

End Class
