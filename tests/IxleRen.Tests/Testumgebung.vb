Imports System.Data.SqlClient

' The tests share one database (the SQL Server stand-in that test.sh starts on a fresh file) and one
' display, so they run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Access to the test database with the program's own connection string.
''' </summary>
Friend Module Testumgebung
    Friend ReadOnly Property Verbindung As String
        Get
            Return IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
        End Get
    End Property

    Friend Function Abfrage(sql As String, ParamArray werte() As Object) As Object
        Using con As New SqlConnection(Verbindung)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To werte.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(werte(i), DBNull.Value))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
