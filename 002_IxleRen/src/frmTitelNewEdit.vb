' A dialog that inserts a new row into the Titel table, or updates an existing row when a nonzero
' ID was passed to the constructor. Saving runs a parameterized statement with the text box value.
' On success it sets DoRefreshList to 1 and closes, leaving a flag a caller can check after the
' dialog closes.
Imports System.Data.SqlClient
Public Class frmTitelNewEdit
    ''' <summary>
    ''' Stays 0 on cancel or a failed save and becomes 1 only after the statement succeeds.
    ''' </summary>
    Friend DoRefreshList As Integer = 0
    ''' <summary>
    ''' Zero selects insert mode, and any other value is the ID of the row to update.
    ''' </summary>
    Dim _UpdateID As Integer = 0
    Dim _TiTel As String = String.Empty


    Public Sub New(ID As Integer, Titel As String)

        _UpdateID = ID
        _TiTel = Titel
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        TextEditTitel.Text = _TiTel

    End Sub

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub
    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim SQlStatment As String
        If _UpdateID = 0 Then
            Sqlstatment = "insert into Titel (Titel) values (@1)"
        Else

            Sqlstatment = "Update Titel set Titel= @1 where ID = @2"
        End If
        Using cn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Using cmd As New SqlCommand()
                cmd.Connection = cn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = Sqlstatment
                cmd.Parameters.AddWithValue("@1", TextEditTitel.Text)
                ' The same zero test chose the statement above, so @2 is bound only for the
                ' update.
                If _UpdateID <> 0 Then
                    cmd.Parameters.AddWithValue("@2", _UpdateID)
                End If

                With cmd
                    Try
                        cn.Open()
                        .ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Speichern vom Titel (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                        ' Leaving here skips setting the flag and closing, so the dialog stays
                        ' open with the entered text for another try.
                        Exit Sub
                    Finally
                        If cn.State = ConnectionState.Open Then
                            cn.Close()
                        End If
                    End Try
                End With


            End Using

            DoRefreshList = 1
            Me.Close()

        End Using
    End Sub
End Class
