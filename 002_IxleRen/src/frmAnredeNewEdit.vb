' Dialog that inserts a new row into the Anrede table or renames an existing one. A nonzero ID
' passed to the constructor selects update mode and prefills the text box, while the parameterless
' constructor keeps insert mode. After a successful save, DoRefreshList becomes 1 and the form
' closes, telling the caller to reload its list.
Imports System.Data.SqlClient

Public Class frmAnredeNewEdit
    ''' <summary>
    ''' Remains 0 when the dialog is cancelled or saving fails.
    ''' </summary>
    Friend DoRefreshList As Integer = 0
    ''' <summary>
    ''' Zero selects insert; any other value is the row ID to update.
    ''' </summary>
    Dim _UpdateID As Integer = 0
    Dim _Anrede As String = String.Empty

    Public Sub New(ID As Integer, Anrede As String)
        _UpdateID = ID
        _Anrede = Anrede
        Call InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Me.TextEditAnrede.Text = _Anrede
    End Sub

    Public Sub New()
        Call InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim _sql As String

        If _UpdateID = 0 Then
            _sql = "insert into Anrede (Anrede) values (@1)"
        Else
            _sql = "Update Anrede set Anrede= @1 where ID = @2"
        End If

        Using _connection As New SqlConnection(Settings.Default.IXLEREN_ConnectionString)
            Using _command As New SqlCommand()
                _command.Connection = _connection
                _command.CommandType = CommandType.Text
                _command.CommandText = _sql
                _command.Parameters.AddWithValue("@1", Me.TextEditAnrede.Text)
                If _UpdateID <> 0 Then
                    _command.Parameters.AddWithValue("@2", _UpdateID)
                End If

                Try
                    _connection.Open()
                    _command.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern der Anrede (Fehler:" & ex.Message & ").", vbCritical, "Fehler")
                    ' Returns before DoRefreshList is set, so the form stays open for another try.
                    Exit Sub
                Finally
                    If _connection.State = ConnectionState.Open Then
                        _connection.Close()
                    End If
                End Try
            End Using

            Me.DoRefreshList = 1
            Me.Close()
        End Using

    End Sub
End Class
