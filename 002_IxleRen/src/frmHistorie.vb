''' <summary>
''' Lists the earlier versions of one work paper from [Arbeitshilfen_historie] (newest first) and
''' opens a chosen version read-only in FrmWord. The form is shown modally by its callers.
''' </summary>
Public Class frmHistorie

    ''' <summary>
    ''' ID of the paper in [Arbeitshilfen]; the history rows point to it with ID_ARBEITSHILFE.
    ''' </summary>
    Private _ArbeitshilfeID As Integer

    Public Sub New(ArbeitshilfeID As Integer)
        _ArbeitshilfeID = ArbeitshilfeID
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' The Version column shows "VersionUp.VersionLo", so 2 and 5 read "2.5".
        With IxleRenDataSet1.Arbeitshilfen_historie
            If Not .Columns.Contains("Version") Then
                .Columns.Add("Version", GetType(String), "Convert(ISNULL(VersionUp, 0), 'System.String') + '.' + Convert(ISNULL(VersionLo, 0), 'System.String')")
            End If
        End With
        ladeHistorie()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, MyBase.LookAndFeel)
    End Function

    ''' <summary>
    ''' Loads the versions of the paper. A failed query shows a message and leaves the list empty.
    ''' The caption names the paper as the newest version calls it.
    ''' </summary>
    Private Sub ladeHistorie()
        Try
            Arbeitshilfen_historieTableAdapter1.FillByArbeitshilfeID(IxleRenDataSet1.Arbeitshilfen_historie, _ArbeitshilfeID)
        Catch ex As Exception
            MsgBox("Fehler beim Einlesen der Historie (Code HI41). Fehler Beschreibung: " & ex.Message)
        End Try
        GridControlHistorie.RefreshDataSource()

        If IxleRenDataSet1.Arbeitshilfen_historie.Count > 0 Then
            Dim anzeigename As Object = IxleRenDataSet1.Arbeitshilfen_historie.Rows(0)("Anzeigename")
            If Not IsDBNull(anzeigename) Then Me.Text = "HISTORIE - " & anzeigename.ToString
        End If
        BtnOeffnen.Enabled = IxleRenDataSet1.Arbeitshilfen_historie.Count > 0
    End Sub

    Private Sub frmHistorie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BtnOeffnen.Appearance.BackColor = btnOkColor
        BtnSchliessen.Appearance.BackColor = btnCancelColor
    End Sub

    ''' <summary>
    ''' ID of the focused history row, 0 when the list is empty.
    ''' </summary>
    Private Function gewaehlteVersionID() As Integer
        If GridViewHistorie.RowCount = 0 Then Return 0
        Dim wert As Object = GridViewHistorie.GetRowCellValue(GridViewHistorie.FocusedRowHandle, "ID")
        If wert Is Nothing OrElse IsDBNull(wert) Then Return 0
        Return CInt(wert)
    End Function

    ''' <summary>
    ''' Opens the focused version read-only. The history constructor of Arbeitshilfe reads the row
    ''' from [Arbeitshilfen_historie] and writes its file to a temp copy; FrmWord(ah, True) neither
    ''' locks it nor offers saving. The window belongs to this form and closes with it.
    ''' </summary>
    Private Sub VersionOeffnen()
        Dim id As Integer = gewaehlteVersionID()
        If id <= 0 Then Exit Sub
        Dim ah As New Arbeitshilfe(id, frmStart.angemeldeterBenutzer, True, False)
        Dim myfrmWord As New FrmWord(ah, True)
        myfrmWord.Show(Me)
    End Sub

    Private Sub BtnOeffnen_Click(sender As Object, e As EventArgs) Handles BtnOeffnen.Click
        VersionOeffnen()
    End Sub

    Private Sub GridViewHistorie_DoubleClick(sender As Object, e As EventArgs) Handles GridViewHistorie.DoubleClick
        VersionOeffnen()
    End Sub

    Private Sub BtnSchliessen_Click(sender As Object, e As EventArgs) Handles BtnSchliessen.Click
        Me.Close()
    End Sub

End Class
