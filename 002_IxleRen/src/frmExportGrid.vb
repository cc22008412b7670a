''' <summary>
''' Shows a dialog where the user picks an export format and a target path, and records in
''' _speichern whether they confirmed. Combo index 0, 1 or 2 sets the filter on the save dialog to
''' xlsx, pdf or csv. That save dialog object is the one passed into the constructor. The chosen
''' path is shown in TextEdit1, and picking another format clears it. OK closes only when a path is
''' present.
''' </summary>
Public Class frmExportGrid
    Public _speichern As Boolean = False
    Dim _SaveFileDialog1 As New SaveFileDialog()

    ''' <summary>
    ''' The caller's dialog object is stored, not a new one, so its FileName holds the user's choice
    ''' after closing; _speichern starts False whatever is passed in.
    ''' </summary>
    Public Sub New(ByRef SaveFileDialog1 As SaveFileDialog, ByRef speichern As Boolean)
        _speichern = speichern
        _speichern = False
        _SaveFileDialog1 = SaveFileDialog1
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' An empty path keeps the form open with _speichern still False.
        If TextEdit1.Text = "" Then
            MsgBox("Bitte geben Sie einen Speicherort an.")
        Else
            _speichern = True
            Me.Close()
        End If
    End Sub
    Private Sub savediag()
        Dim filetype As String = ""
        ' Any index other than 0 to 2 keeps the previous filter.
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                _SaveFileDialog1.Filter = String.Format("{0} Datei (*.{0})|*.{0}", "xlsx")
            Case 1
                _SaveFileDialog1.Filter = String.Format("{0} Datei (*.{0})|*.{0}", "pdf")
            Case 2
                _SaveFileDialog1.Filter = String.Format("{0} Datei (*.{0})|*.{0}", "csv")
        End Select
        _SaveFileDialog1.FileName = "Übersicht"

        If _SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextEdit1.Text = _SaveFileDialog1.FileName

        End If
    End Sub
    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        ' Cancel always closes with _speichern False.
        _speichern = False
        Me.Close()
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        savediag()

    End Sub

    Private Sub frmExportGrid_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Puts Cancel 10 px from the panel's right edge and OK 20 px left of Cancel, both centred
        ' vertically; a 50 px tall panel with 24 px buttons gives Top 13.
        BtnAbbrechen.Left = PanelControl1.Width - BtnAbbrechen.Width - 10
        SimpleButton1.Left = BtnAbbrechen.Left - SimpleButton1.Width - 20
        SimpleButton1.Top = CInt((PanelControl1.Height - BtnAbbrechen.Height) / 2)
        BtnAbbrechen.Top = CInt((PanelControl1.Height - BtnAbbrechen.Height) / 2)
    End Sub

    Private Sub frmExportGrid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selects item 0, which maps to the xlsx filter.
        ComboBoxEdit1.SelectedText = "Excel"
        ComboBoxEdit1.SelectedItem = ComboBoxEdit1.Properties.Items(0)
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' OK rejects an empty path, so the user must pick a new path after changing format.
        TextEdit1.Text = ""
    End Sub
End Class
