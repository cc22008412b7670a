Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Overview of all work papers of the current Einheit, grouped by process, for users with the
''' right brkArbeitsplatzUebersicht. A paper opens read-only, its history can be shown, and the
''' list can be exported as Excel, PDF or CSV file through frmExportGrid.
''' </summary>
Public Class UCArbeitsplatzUebersicht

    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' The Version column shows "VersionUp.VersionLo", so 2 and 5 read "2.5".
        With IxleRenDataSet1.View_TreeviewArbeitsplatz
            If Not .Columns.Contains("Version") Then
                .Columns.Add("Version", GetType(String), "Convert(ISNULL(VersionUp, 0), 'System.String') + '.' + Convert(ISNULL(VersionLo, 0), 'System.String')")
            End If
        End With
        ' The list is loaded by reloadTreelist once a user is logged in; frmStart creates this
        ' control before the login.
    End Sub

    Private Sub UCArbeitsplatzUebersicht_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim fontFamily = New FontFamily("Verdana")
        GridViewUebersicht.Appearance.Row.Font = New Font(fontFamily, 9.0F, FontStyle.Regular)
        GridViewUebersicht.Appearance.HeaderPanel.Font = New Font(fontFamily, 9.0F, FontStyle.Bold)
        GridViewUebersicht.Appearance.GroupRow.Font = New Font(fontFamily, 9.0F, FontStyle.Bold)
        GridViewUebersicht.RowHeight = 30
        BtnExportieren.Appearance.BackColor = btnOkColor
        BtnAktualisieren.Appearance.BackColor = btnCancelColor
    End Sub

    ''' <summary>
    ''' Reloads all papers of the logged-in user's Einheit.
    ''' </summary>
    Public Sub reloadTreelist()
        Dim tabelle As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = IxleRenDataSet1.View_TreeviewArbeitsplatz
        Try
            View_TreeviewArbeitsplatzTableAdapter1.FillByAlleEinheit(tabelle, frmStart.angemeldeteEinheit.ID)
        Catch ex As Exception
            tabelle.Clear()
            MsgBox("Fehler beim Einlesen der Übersicht (Code UE62). Fehler Beschreibung: " & ex.Message)
        End Try
        GridControlUebersicht.RefreshDataSource()
        LabelControlTitel.Text = "Übersicht aller Arbeitspapiere - " & frmStart.angemeldeteEinheit.Name & " (" & tabelle.Count & ")"
    End Sub

    ''' <summary>
    ''' ID (in [Arbeitshilfen]) of the focused paper, 0 when the list is empty.
    ''' </summary>
    Private Function fokussierteArbeitshilfeID() As Integer
        If GridViewUebersicht.RowCount = 0 Then Return 0
        Dim wert As Object = GridViewUebersicht.GetRowCellValue(GridViewUebersicht.FocusedRowHandle, "ID")
        If wert Is Nothing OrElse IsDBNull(wert) Then Return 0
        Return CInt(wert)
    End Function

    ''' <summary>
    ''' Opens the focused paper read-only; the overview never locks or changes a paper.
    ''' </summary>
    Private Sub APOeffnen()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim ah As New Arbeitshilfe(id, frmStart.angemeldeterBenutzer)
        Dim myfrmWord As New FrmWord(ah, True)
        myfrmWord.Show()
    End Sub

    Private Sub APHistorie()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 Then Exit Sub
        zeigeDialog(New frmHistorie(id))
    End Sub

    Private Sub zeigeDialog(dialog As Form)
        Dim eltern As Form = Me.ParentForm
        If eltern IsNot Nothing Then
            Dim schatten As New ShaddowForm(dialog, eltern.Size, eltern.Location)
            schatten.ShowDialog()
        Else
            dialog.ShowDialog()
        End If
    End Sub

#Region "Export"
    ''' <summary>
    ''' Asks for format (Excel, PDF or CSV, in the order frmExportGrid offers them) and path in
    ''' frmExportGrid and writes the shown list there through the grid's export.
    ''' </summary>
    Private Sub ListeExportieren()
        Using saveFileDialog1 As New SaveFileDialog
            Dim speichern As Boolean = False
            Dim myfrmExport As New frmExportGrid(saveFileDialog1, speichern)
            zeigeDialog(myfrmExport)
            If Not myfrmExport._speichern Then Exit Sub

            Dim pfad As String = myfrmExport.TextEdit1.Text
            Try
                Select Case myfrmExport.ComboBoxEdit1.SelectedIndex
                    Case 1
                        GridControlUebersicht.ExportToPdf(pfad)
                    Case 2
                        GridControlUebersicht.ExportToCsv(pfad)
                    Case Else
                        GridControlUebersicht.ExportToXlsx(pfad)
                End Select
            Catch ex As Exception
                MsgBox("Fehler beim Exportieren der Liste (Code UE152). Fehler Beschreibung: " & ex.Message)
            End Try
        End Using
    End Sub
#End Region

#Region "Bedienung"
    Private Sub BtnExportieren_Click(sender As Object, e As EventArgs) Handles BtnExportieren.Click
        ListeExportieren()
    End Sub

    Private Sub BtnAktualisieren_Click(sender As Object, e As EventArgs) Handles BtnAktualisieren.Click
        reloadTreelist()
    End Sub

    Private Sub GridViewUebersicht_DoubleClick(sender As Object, e As EventArgs) Handles GridViewUebersicht.DoubleClick
        APOeffnen()
    End Sub

    Private Sub GridViewUebersicht_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles GridViewUebersicht.PopupMenuShowing
        If Not e.HitInfo.InRow Then Exit Sub
        ' The item handlers act on the focused row, so the right-clicked row gets the focus.
        GridViewUebersicht.FocusedRowHandle = e.HitInfo.RowHandle
        PopupMenu1.ShowPopup(Control.MousePosition)
    End Sub

    ''' <summary>
    ''' Overdue re-examinations are shown reddish, released papers greenish.
    ''' </summary>
    Private Sub GridViewUebersicht_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridViewUebersicht.RowCellStyle
        Dim wiederaufnahme As Object = GridViewUebersicht.GetRowCellValue(e.RowHandle, "Wiederaufnahme am")
        Dim freigegeben As Object = GridViewUebersicht.GetRowCellValue(e.RowHandle, "istFreigegeben")
        If wiederaufnahme IsNot Nothing AndAlso Not IsDBNull(wiederaufnahme) AndAlso CDate(wiederaufnahme) < Now Then
            e.Appearance.BackColor = Color.MistyRose
        ElseIf freigegeben IsNot Nothing AndAlso Not IsDBNull(freigegeben) AndAlso CBool(freigegeben) Then
            e.Appearance.BackColor = Color.Honeydew
        End If
    End Sub

    Private Sub BarButtonItemOeffnen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemOeffnen.ItemClick
        APOeffnen()
    End Sub

    Private Sub BarButtonItemHistorie_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemHistorie.ItemClick
        APHistorie()
    End Sub

    Private Sub BarButtonItemExportieren_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExportieren.ItemClick
        ListeExportieren()
    End Sub

    Private Sub BarButtonItemAktualisieren_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAktualisieren.ItemClick
        reloadTreelist()
    End Sub
#End Region

End Class
