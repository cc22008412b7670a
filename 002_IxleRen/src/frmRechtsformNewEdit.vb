' Inserts or updates one name in the Rechtsformen table from a text box. The argument-free
' constructor leaves the ID at 0 for an insert, while the ID-and-title one prepares an update of
' that row. Saving sets DoRefreshList to 1 and closes the form, so the caller can read the flag
' afterwards to decide whether to reload its list.
Imports System.Data.SqlClient

Public Class frmRechtsformNewEdit
    Friend DoRefreshList As Integer = 0
    Private _UpdateID As Integer = 0
    Private _TiTel As String = String.Empty

    ''' <summary>
    ''' The title goes into the text box only after InitializeComponent, because the control exists
    ''' only from then on.
    ''' </summary>
    Public Sub New(ID As Integer, Titel As String)
        ' Dieser Aufruf ist für den Designer erforderlich.
        _UpdateID = ID
        _TiTel = Titel
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        TextEditRechtsform.Text = _TiTel
    End Sub
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim sSqlText As String
        ' An ID of 0 means insert, and any other value updates that row, so @2 is added only then.
        If _UpdateID = 0 Then
            sSqlText = "insert into Rechtsformen (Rechtsform) values (@1)"
        Else
            sSqlText = "Update Rechtsformen set Rechtsform= @1 where ID = @2"
        End If
        Using sdbConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Using cmd As New SqlCommand
                cmd.Connection = sdbConn

                cmd.CommandType = CommandType.Text
                cmd.CommandText = sSqlText

                cmd.Parameters.AddWithValue("@1", TextEditRechtsform.Text)
                If _UpdateID <> 0 Then cmd.Parameters.AddWithValue("@2", _UpdateID)

                Try
                    sdbConn.Open()
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern vom Titel (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                    ' Exit Sub leaves before DoRefreshList is set, so a failed save keeps the form
                    ' open with the flag at 0.
                    Exit Sub
                Finally
                    If sdbConn.State = ConnectionState.Open Then sdbConn.Close()
                End Try
            End Using
            DoRefreshList = 1
            Me.Close()
        End Using
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub
End Class
