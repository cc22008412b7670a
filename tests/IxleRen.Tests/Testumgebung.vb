Imports System.Windows.Forms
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

''' <summary>
''' Answers the program's message boxes while a test runs (OK, or the given answer where the box asks)
''' and keeps their texts, so a test neither hangs on a modal box nor misses what it said.
''' </summary>
Friend Class Meldungen
    Implements IDisposable

    Public ReadOnly Texte As New List(Of String)
    Private ReadOnly _antwort As DialogResult
    Private WithEvents _uhr As New Timer With {.Interval = 50}

    Public Sub New(Optional antwort As DialogResult = DialogResult.Yes)
        _antwort = antwort
        _uhr.Start()
    End Sub

    Private Sub _uhr_Tick(sender As Object, e As EventArgs) Handles _uhr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse f.DialogResult <> DialogResult.None Then Continue For
            Dim feld = Function(name As String) f.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
            Texte.Add(CStr(feld("msgbox_text")))
            f.DialogResult = If(CType(feld("msgbox_buttons"), MessageBoxButtons) = MessageBoxButtons.OK, DialogResult.OK, _antwort)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _uhr.Dispose()
    End Sub
End Class
