' Dialog that adds one row to the TreeViewIxleRen table as a child of the node whose ID is passed
' to the constructor. The constructor fills the reference and title boxes and the three mode
' entries, and Load fills the dataset view of individual files. On "Anlegen" the reference text
' becomes a zero-padded sort key, the chosen mode selects one of three INSERT statements, and a
' successful insert sets ListeAktualisieren. Once the insert has been attempted the form closes;
' an empty reference or a failed sort key leaves it open.
Imports System.Data.SqlClient

Public Class UCIxleRen_EDIT_AddData

    ''' <summary>
    ''' Becomes the ParentID of the inserted row. It is formatted straight into the SQL text rather
    ''' than passed as a parameter.
    ''' </summary>
    Private _ID As Integer
    Private _txtReferenz As String
    ''' <summary>
    ''' Set to True only after ExecuteNonQuery succeeds, so the caller can read it after the dialog
    ''' closes and decide whether to reload its list.
    ''' </summary>
    Friend ListeAktualisieren As Boolean = False

    Private _RefID As Integer

    ''' <summary>
    ''' These captions serve both as the combo box items and as the Case labels in BtnAnlegen_Click,
    ''' so the shown text alone decides which INSERT runs.
    ''' </summary>
    Const cbo_Titel_Ueberschrift As String = "Überschrift"
    Const cbo_Titel_Risiko As String = "Risikoanalyse Datei"
    Const cbo_Titel_Steuerbar As String = "Steuerbare Datei"

    Public Sub New(ByVal Id As Integer, ByVal txtReferenz As String, ByVal txtTitel As String, ByVal RefID As Integer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _ID = Id
        _txtReferenz = txtReferenz

        _RefID = RefID

        TextEditReferenz.Text = txtReferenz
        TextEditTitel.Text = txtTitel
        ' Insertion order matters: ComboBoxEditModus_EditValueChanged treats index 0 as heading
        ' mode.
        ComboBoxEditModus.Properties.Items.Add(cbo_Titel_Ueberschrift)
        ComboBoxEditModus.Properties.Items.Add(cbo_Titel_Risiko)
        ComboBoxEditModus.Properties.Items.Add(cbo_Titel_Steuerbar)

        ' The dialog starts in heading mode.
        ComboBoxEditModus.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Hands MyFormPainter this form and its LookAndFeel for drawing the window border.
    ''' </summary>
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function


    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the Reihenfolge sort key. The text is split on ".", non-numeric parts are dropped,
    ''' each number is padded to three digits, and "000" is appended. For example, "2.10.a" gives
    ''' "002." and "010.", skips "a", and ends as "002.010.000". Numbers above 999 keep all their
    ''' digits, so "1234" becomes "1234.000". Text with no numeric part yields just "000".
    ''' </summary>
    Private Function getSortierString(ByVal SortierAusdruck As String) As String
        Dim ausgabe As String
        Dim ergtemp As String = ""
        Dim erg As Integer = 0
        Dim returnstring As String = ""

        Try
            Dim s As String() = SortierAusdruck.Split(".")
            For i As Integer = 0 To s.Count - 1
                If IsNumeric(s(i)) Then
                    erg = Convert.ToInt32(s(i))
                    ergtemp = erg.ToString("000")
                    returnstring = returnstring & CType(ergtemp, Integer).ToString("000") & "."
                End If
            Next

            ausgabe = returnstring & "000"

        Catch ex As Exception
            MsgBox("Halt: " & ex.Message)
            ausgabe = ""
        End Try

        Return ausgabe
    End Function


    Private Sub BtnAnlegen_Click(sender As Object, e As EventArgs) Handles BtnAnlegen.Click
        ' Stays "0" when no file row is selected. The value is only used by the two file modes.
        Dim tmp_RefID As String = "0"

        ' The selected item of the file combo box is a DataRowView from the filled dataset view,
        ' and its "RefId" column supplies RefParentID.
        Dim _rowview As DataRowView = DirectCast(ComboBoxEditIndDateien.GetSelectedDataRow, DataRowView)
        If Not (_rowview Is Nothing) Then
            tmp_RefID = _rowview.Item("RefId").ToString
        End If


        ' Both checks return without a message and without closing, so the user can correct the
        ' reference and try again.
        If (TextEditReferenz.Text = "") Then Exit Sub
        Dim strReihenfolge As String = getSortierString(TextEditReferenz.Text)
        If (strReihenfolge = "") Then Exit Sub


        Dim strConn As String
        strConn = My.Settings.IXLEREN_ConnectionString

        Using cn As New System.Data.SqlClient.SqlConnection(strConn)
            Dim strSQL As String = String.Empty
            ' The default title joins reference and title: reference "2.1" and title "Kosten" give
            ' "2.1 Kosten". Heading mode overrides this with the title alone.
            Dim strTitel As String = TextEditReferenz.Text & " " & TextEditTitel.Text
            Select Case ComboBoxEditModus.SelectedItem
                Case cbo_Titel_Ueberschrift
                    strTitel = TextEditTitel.Text
                    ' Heading row: NAVorhanden, KontrolleVorhanden and NettoRisikoVorhanden are
                    ' all 0, and RefParentID is the literal 0 even if a file row is still
                    ' selected. Only the bold flag from CheckEditBold varies.
                    strSQL = String.Format("Insert into  TreeViewIxleRen (
                                                        [ParentID]
                                                        ,[Referenz]
                                                        ,[Titel]
                                                        ,[Nettorisiko]
                                                        ,[NA]
                                                        ,[Ja]
                                                        ,[Nein]
                                                        ,[Stand am]
                                                        ,[Wiederaufnahme am]
                                                        ,[Wiederaufnahme durch]
                                                        ,[Kontrolle am]
                                                        ,[Kontrolle durch]
                                                        ,[Sichtbar]
                                                        ,[ArbeitshilfeID]
                                                        ,[isBold]
                                                        ,[NAVorhanden]
                                                        ,[KontrolleVorhanden]
                                                        ,[NettoRisikoVorhanden]
                                                        ,[RefParentID]
                                                        ,[RefTCMSAHID]
                                                        ,[ZF_J]
                                                        ,[ZF_N]
                                                        ,[Reihenfolge]
                                                        ,[istSchreibgeschuetzt])
          values ({0},@Referenz,@Titel,NULL,0,0,0,NULL,NULL,NULL,NULL,NULL,1,0,{1},0,0,0,0,0,0,0,@Reihenfolge,0)", _ID, CInt(CheckEditBold.Checked))

                ' Risk analysis row: KontrolleVorhanden and NettoRisikoVorhanden are 1,
                ' NAVorhanden is 0, and RefParentID comes from the selected file row.
                Case cbo_Titel_Risiko
                    strSQL = String.Format("Insert into  TreeViewIxleRen (
                                                        [ParentID]
                                                        ,[Referenz]
                                                        ,[Titel]
                                                        ,[Nettorisiko]
                                                        ,[NA]
                                                        ,[Ja]
                                                        ,[Nein]
                                                        ,[Stand am]
                                                        ,[Wiederaufnahme am]
                                                        ,[Wiederaufnahme durch]
                                                        ,[Kontrolle am]
                                                        ,[Kontrolle durch]
                                                        ,[Sichtbar]
                                                        ,[ArbeitshilfeID]
                                                        ,[isBold]
                                                        ,[NAVorhanden]
                                                        ,[KontrolleVorhanden]
                                                        ,[NettoRisikoVorhanden]
                                                        ,[RefParentID]
                                                        ,[RefTCMSAHID]
                                                        ,[ZF_J]
                                                        ,[ZF_N]
                                                        ,[Reihenfolge]
                                                        ,[istSchreibgeschuetzt])
          values ({0},@Referenz,@Titel,NULL,0,0,0,NULL,NULL,NULL,NULL,NULL,1,0,{1},0,1,1,@RefParentID,0,0,0,@Reihenfolge,0)", _ID, CInt(CheckEditBold.Checked))

                ' Any other mode, in practice "Steuerbare Datei", sets NAVorhanden and
                ' KontrolleVorhanden to 1 and NettoRisikoVorhanden to 0, again linking the
                ' selected file row through @RefParentID.
                Case Else
                    strSQL = String.Format("Insert into  TreeViewIxleRen (
                                                        [ParentID]
                                                        ,[Referenz]
                                                        ,[Titel]
                                                        ,[Nettorisiko]
                                                        ,[NA]
                                                        ,[Ja]
                                                        ,[Nein]
                                                        ,[Stand am]
                                                        ,[Wiederaufnahme am]
                                                        ,[Wiederaufnahme durch]
                                                        ,[Kontrolle am]
                                                        ,[Kontrolle durch]
                                                        ,[Sichtbar]
                                                        ,[ArbeitshilfeID]
                                                        ,[isBold]
                                                        ,[NAVorhanden]
                                                        ,[KontrolleVorhanden]
                                                        ,[NettoRisikoVorhanden]
                                                        ,[RefParentID]
                                                        ,[RefTCMSAHID]
                                                        ,[ZF_J]
                                                        ,[ZF_N]
                                                        ,[Reihenfolge]
                                                        ,[istSchreibgeschuetzt])
          values ({0},@Referenz,@Titel,NULL,0,0,0,NULL,NULL,NULL,NULL,NULL,1,0,{1},1,1,0,@RefParentID,0,0,0,@Reihenfolge,0)", _ID, CInt(CheckEditBold.Checked))

            End Select

            Using cmd As New SqlCommand(strSQL)
                cmd.Connection = cn
                cmd.Parameters.AddWithValue("@Referenz", TextEditReferenz.Text)
                cmd.Parameters.AddWithValue("@Titel", strTitel)
                ' This parameter is added for every mode, although the heading statement does not
                ' reference it.
                cmd.Parameters.AddWithValue("@RefParentID", tmp_RefID)
                cmd.Parameters.AddWithValue("@Reihenfolge", strReihenfolge)
                Try
                    cn.Open()
                    cmd.ExecuteNonQuery()

                    ListeAktualisieren = True
                Catch ex As Exception
                    MsgBox("Fehler beim Schreiben in die Datenbank (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    ' Closing here keeps the connection from staying open after a failed insert,
                    ' before the Using blocks dispose it.
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try

            End Using
        End Using
        ' Reached after any insert attempt, successful or not. The caller can distinguish the two
        ' only through ListeAktualisieren.
        Me.Close()
    End Sub

    ''' <summary>
    ''' File selection is disabled for headings (index 0), because heading rows always store
    ''' RefParentID 0.
    ''' </summary>
    Private Sub ComboBoxEditModus_EditValueChanged(sender As Object, e As EventArgs) Handles ComboBoxEditModus.EditValueChanged
        If ComboBoxEditModus.SelectedIndex = 0 Then
            Me.ComboBoxEditIndDateien.Enabled = False
        Else
            Me.ComboBoxEditIndDateien.Enabled = True
        End If
    End Sub


    Private Sub UCIxleRen_EDIT_AddData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Must run before the user picks a file, because BtnAnlegen_Click reads the "RefId" column
        ' of the row selected in ComboBoxEditIndDateien.
        Me.View_GARRIBEX_Individuelle_DateienTableAdapter.Fill(Me.IXLERENDataSet.View_GARRIBEX_Individuelle_Dateien)
    End Sub
End Class
