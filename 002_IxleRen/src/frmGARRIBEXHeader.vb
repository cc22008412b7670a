' A dialog that adds a new heading row under a given parent node in the TreeViewIxleRen table. The
' constructor stores the parent ID and prefills the reference field. On create, the reference
' becomes a zero-padded sort key, and the row is inserted with fixed default values.
' ListeAktualisieren tells the caller whether to reload its list after the dialog closes.
Imports System.Data.SqlClient

Public Class frmGARRIBEXHeader
    Private _ID As Integer
    Private _txtReferenz As String

    ''' <summary>
    ''' Set to True only after the insert succeeds, so the caller can read it once the form has
    ''' closed.
    ''' </summary>
    Friend ListeAktualisieren As Boolean = False


    Public Sub New(ByVal Id As Integer, ByVal txtReferenz As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ID = Id
        _txtReferenz = txtReferenz
        TextEditReferenz.Text = txtReferenz
    End Sub


    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, LookAndFeel)
    End Function

    ''' <summary>
    ''' Keeps only the numeric dot-separated segments and pads each to three digits, then appends
    ''' "000". For example, "2.10" becomes "002.010.000" and "2.a" becomes "002.000". A segment too
    ''' large for Int32 throws, which shows a message and returns "".
    ''' </summary>
    Private Function getSortierString(ByVal SortierAusdruck As String) As String

        Dim TempAusdruck As String = ""
        Dim myZahl As Int32 = 0
        Dim myAusgabe As String = ""

        Try
            Dim str = SortierAusdruck.Split("."c)

            For i As Int32 = 0 To str.Count() - 1
                If IsNumeric(str(i)) Then
                    myZahl = Convert.ToInt32(str(i))
                    TempAusdruck = myZahl.ToString("000")
                    myAusgabe &= CInt(TempAusdruck).ToString("000") & "."
                End If
            Next

            Return myAusgabe & "000"
        Catch ex As Exception
            MsgBox("Halt: " & ex.Message)
            Return ""
        End Try

    End Function

    Private Sub BtnAnlegen_Click(sender As Object, e As EventArgs) Handles BtnAnlegen.Click
        ' If the title or the reference is empty, the dialog stays open and no message is shown.
        If TextEditOrdner.Text = "" Then
            Exit Sub
        End If

        If TextEditReferenz.Text = "" Then
            Exit Sub
        End If
        Dim mySortierung As String = getSortierString(TextEditReferenz.Text)
        ' An empty key only comes from the exception path. Input with no numeric segments still
        ' yields "000" and is inserted.
        If mySortierung = "" Then
            Exit Sub
        End If
        Dim myConnectionString = Settings.Default.IXLEREN_ConnectionString

        Using con As New SqlConnection(myConnectionString)
            Using cmd As New SqlCommand("Insert into  TreeViewIxleRen (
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
          values (@ParentID,@Referenz,@Titel,NULL,0,0,0,NULL,NULL,NULL,NULL,NULL,1,0,@isBold,0,0,0,0,0,0,0,@Reihenfolge,0)")

                cmd.Parameters.AddWithValue("@ParentID", _ID)
                cmd.Parameters.AddWithValue("@Referenz", TextEditReferenz.Text)
                cmd.Parameters.AddWithValue("@Titel", TextEditOrdner.Text)
                ' In VB, CInt(True) is -1, so a checked box sends -1 and an unchecked box sends 0.
                cmd.Parameters.AddWithValue("@isBold", CInt(CheckEditBold.Checked))
                cmd.Parameters.AddWithValue("@Reihenfolge", mySortierung)

                cmd.Connection = con
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    ListeAktualisieren = True
                Catch ex As Exception
                    MsgBox(String.Format("Fehler beim Schreiben in die Datenbank (Fehler:{0}).", ex.Message), vbCritical, "Fehler")
                Finally
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                End Try
            End Using
        End Using
        ' The form closes even after a failed insert. In that case ListeAktualisieren stays False.
        Me.Close()

    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub
End Class
