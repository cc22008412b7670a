Imports DevExpress.Skins.XtraForm

''' <summary>
''' Einstellungen des E-Mail-Servers (Tabelle EmailServer, eine Zeile).
''' </summary>
Public Class frmServer
    ''' <summary>
    ''' Maps each EmailServer column name to the editor that shows it. Load and Save both loop over
    ''' this map, so a new text column is added here once. Every key must match a column name
    ''' exactly, because row(feld.Key) throws for an unknown column.
    ''' </summary>
    Private ReadOnly _felder As New Dictionary(Of String, DevExpress.XtraEditors.TextEdit)

    Public Sub New()
        InitializeComponent()
        _felder.Add("Adresse", TextEditAdresse)
        _felder.Add("Port", TextEditPort)
        _felder.Add("Benutzername", TextEditBenutzername)
        _felder.Add("Passwort", TextEditPasswort)
        _felder.Add("Emailabsender", TextEditEmailabsender)
        _felder.Add("Betreff", TextEditBetreff)
        _felder.Add("Body", MemoEditBody)
    End Sub

    Private Sub frmServer_Load(sender As Object, e As EventArgs) Handles Me.Load
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnSpeichern.Appearance.BackColor = btnOkColor
        EmailServerTableAdapter.Fill(IXLERENDataSet1.EmailServer)
        ' With no stored row, the editors keep their designer values, and the first save creates
        ' the single row.
        If IXLERENDataSet1.EmailServer.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = IXLERENDataSet1.EmailServer.Rows(0)
        For Each feld In _felder
            ' A NULL column shows as an empty field.
            feld.Value.Text = If(IsDBNull(row(feld.Key)), "", row(feld.Key).ToString())
        Next
        ' AndAlso stops before CBool when the column is NULL, so a NULL flag shows as unchecked
        ' instead of failing.
        CheckEditHTML.Checked = Not IsDBNull(row("enableHTMl")) AndAlso CBool(row("enableHTMl"))
        CheckEditSsl.Checked = Not IsDBNull(row("enableSsl")) AndAlso CBool(row("enableSsl"))
    End Sub

    Private Sub BtnSpeichern_Click(sender As Object, e As EventArgs) Handles BtnSpeichern.Click
        Dim port As Short
        ' The port must fit a Short (-32768 to 32767). For example, "587" passes, while "70000",
        ' "abc" or an empty field stops the save before any row is touched.
        If Not Short.TryParse(TextEditPort.Text, port) Then
            MsgBox("Der Port muss eine Zahl sein.", MsgBoxStyle.Critical)
            Return
        End If
        Dim tabelle As DataTable = IXLERENDataSet1.EmailServer
        ' Only row 0 is ever read or written. A row from NewRow stays Detached until it is added
        ' further down.
        Dim row As DataRow = If(tabelle.Rows.Count = 0, tabelle.NewRow(), tabelle.Rows(0))
        For Each feld In _felder
            row(feld.Key) = feld.Value.Text
        Next
        ' Overwrites the port text that the loop just wrote with the parsed Short, so the column
        ' receives a number.
        row("Port") = port
        row("enableHTMl") = CheckEditHTML.Checked
        row("enableSsl") = CheckEditSsl.Checked
        ' A row taken from the table is already attached. Only a new row is still Detached, and
        ' without Add the Update would not insert it.
        If row.RowState = DataRowState.Detached Then tabelle.Rows.Add(row)
        Try
            ' The form closes only after a successful Update. On an error the message appears and
            ' the entries stay open for correction.
            EmailServerTableAdapter.Update(IXLERENDataSet1.EmailServer)
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Servereinstellungen: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function
End Class
