' Lists the Einheit rows, ordered by Name, in a read-only DevExpress grid and opens a modal edit
' form to create or change an entry. The constructor styles the grid and fills a typed dataset,
' and the Load event then binds the grid through a direct SQL query in ShowData. A row click
' stores the row handle, which the Edit button passes with the grid view to the form. After either
' dialog closes, the list is reloaded only when the form sets DoRefreshList.
Imports System.Data.SqlClient
Public Class UCGesellschaftenListe


    Private _Id As Integer
    Private _intColor As Integer
    Private _Name As String

#Region "Pravte Variables"

    ''' <summary>
    ''' Holds the row handle from the last valid row click, and -1 when no data row is chosen.
    ''' </summary>
    Private _klickedHandle As Integer = -1



#End Region


    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridView1.RowHeight = 45
        GridView1.GroupRowHeight = 45
        GridView1.Appearance.GroupRow.Font = New Font(New FontFamily("Verdana"), 11, System.Drawing.FontStyle.Bold)
        GridView1.Appearance.Row.Font = New Font(New FontFamily("Verdana"), 11, System.Drawing.FontStyle.Regular)
        GridView1.Appearance.Row.Options.UseFont = True
        GridView1.ColumnPanelRowHeight = 45
        GridView1.Appearance.HeaderPanel.Font = New Font(New FontFamily("Verdana"), 11, System.Drawing.FontStyle.Bold)
        GridView1.BeginUpdate()
        ' Turns the auto filter row on for a moment so focus can move to it, then puts back the
        ' earlier setting.
        Dim ShowAutoFilterRow As Boolean = GridView1.OptionsView.ShowAutoFilterRow
        If Not ShowAutoFilterRow Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        End If
        GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        If Not ShowAutoFilterRow Then
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        GridView1.EndUpdate()
        Me.EinheitTableAdapter1.Fill(Me.IxleRenDataSet51.Einheit)

    End Sub

    Public Sub ShowData()

        Dim myConnectionStr As String = My.Settings.IXLEREN_ConnectionString
        Dim myDataTable As New DataTable
        Dim myConnection As New SqlConnection(myConnectionStr)
        Dim myAdapter As SqlDataAdapter
        Try
            myConnection.Open()
            myAdapter = New SqlDataAdapter("Select Einheit.* from Einheit order by Name", myConnection)
            myAdapter.Fill(myDataTable)
            ' On an empty result the grid keeps whatever DataSource it had before.
            If myDataTable.Rows.Count > 0 Then
                GridControl1.DataSource = myDataTable
            End If
        Finally
            ' Runs even when Open or Fill throws, so the connection is closed in every case.
            myConnection.Close()
        End Try
        ' Row positions may have changed, so a row must be clicked again before editing.
        _klickedHandle = -1

    End Sub

    Private Sub UCGesellschaftenListe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ShowData()
    End Sub

    Private Sub UCGesellschaftenListe_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        Dim loLeft As Integer = 60
        Dim lodis As Integer = 10

        ' Lays out the buttons from right to left with a 60 px right margin and 10 px gaps. For
        ' example, with Width 800 and buttons 100 wide, Delete lands at 640, Edit at 530 and New
        ' at 420.
        BtnDelete.Left = Me.Width - BtnDelete.Width - loLeft
        BtnEdit.Left = BtnDelete.Left - BtnEdit.Width - lodis
        BtnNew.Left = BtnEdit.Left - BtnNew.Width - lodis

    End Sub

#Region "Eigentümer suchen"

    Private Sub openNewCustomer()
        Dim f As New frmEditGesellschaft
        Dim s As New ShaddowForm(f, Me.ParentForm.Size, Me.ParentForm.Location)

        s.ShowDialog()
        ' Reloads the list only when the form reports a change.
        If f.DoRefreshList Then ShowData()
        s.Dispose()
        f.Dispose()
    End Sub

#End Region

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        openNewCustomer()
    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView1.RowClick
        _klickedHandle = -1
        ' Negative handles, such as group or filter rows, leave the selection cleared.
        If e.RowHandle < 0 Then Exit Sub
        _klickedHandle = e.RowHandle
    End Sub

    Private Sub OpenEditEinheit()
        ' Passes the stored handle together with the grid view.
        Dim f As New frmEditGesellschaft(_klickedHandle, GridView1)
        Dim s As New ShaddowForm(f, Me.ParentForm.Size, Me.ParentForm.Location)

        s.ShowDialog()
        If f.DoRefreshList Then ShowData()
        s.Dispose()
        f.Dispose()

    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        ' True only for handle 0 or above, so nothing opens until a data row has been clicked.
        If _klickedHandle + 1 > 0 Then
            OpenEditEinheit()

        End If

    End Sub
End Class
