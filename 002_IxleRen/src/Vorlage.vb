' Vorlage copies one template record from the Vorlagen table into a local file and can later write
' that file back to the same row. The constructor calls ladeDateiinfos. It reads the row by
' _Datei_ID and streams the Daten blob into the user's application-data folder. It then stores the
' file name, the display name and the resulting local path in _Dateipfad. SaveDocinDB reads the
' file at _Dateipfad and updates that row's data, change time and changing user. Both paths depend
' on _Datei_ID and _Dateipfad, so loading must happen first, which the constructor guarantees.
Imports System.Data.SqlClient
Imports System.IO
Public Class Vorlage
#Region "Fields"

    ''' <summary>
    ''' Row ID that both the SELECT in ladeDateiinfos and the UPDATE in UpdateDocinDB_Arbeitshilfen
    ''' use in their WHERE clause.
    ''' </summary>
    Private _Datei_ID As Integer = 0
    Private _Daten As Stream
    Private _geöffnetVon As String = String.Empty
    Private _hatSchreibschutz As Boolean = True
    Private _Dateiname As String = String.Empty
    ''' <summary>
    ''' Set by ladeDateiinfos to the local copy; UpdateDocinDB_Arbeitshilfen reads the bytes to save
    ''' from this path.
    ''' </summary>
    Private _Dateipfad As String = String.Empty
    Private _Anzeigename As String = String.Empty
    Private _ID_Arbeitshilfen As Integer = 0
    Private _Endung As String = String.Empty
    Private _Kommentar As String
    Private _AHStatus As DateiStatus = DateiStatus.geschlossen
#End Region

#Region "Properties"

    Public Enum DateiStatus
        gespeichert
        geändert
        geschlossen
        geöffnet

    End Enum

    Public Property AHStatus As DateiStatus
        Get
            Return _AHStatus
        End Get
        Set(value As DateiStatus)
            _AHStatus = value
        End Set
    End Property

    Public Property Kommentar As String
        Get
            Return _Kommentar
        End Get
        Set(value As String)
            _Kommentar = value
        End Set
    End Property

    Public Property Anzeigename As String
        Get
            Return _Anzeigename
        End Get
        Set(value As String)
            _Anzeigename = value
        End Set
    End Property

    Public Property Dateiname As String
        Get
            Return _Dateiname
        End Get
        Set(value As String)
            _Dateiname = value
        End Set
    End Property

    Public Property Dateipfad As String
        Get
            Return _Dateipfad
        End Get
        Set(value As String)
            _Dateipfad = value
        End Set
    End Property

    ''' <summary>
    ''' ID der Vorlage in der Datenbank.
    ''' </summary>
    Public Property DateiID As Integer
        Get
            Return _Datei_ID
        End Get
        Set(value As Integer)
            _Datei_ID = value
        End Set
    End Property

    ''' <summary>
    ''' Gibt an, ob die Datei schreibgeschützt ist.
    ''' </summary>
    Public Property hatSchreibschutz As Boolean
        Get
            Return _hatSchreibschutz
        End Get
        Set(value As Boolean)
            _hatSchreibschutz = value
        End Set
    End Property
#End Region

#Region "Constructor"

    ''' <summary>
    ''' Database access and the file copy happen inside New, and load errors appear only as a
    ''' message box, so a caller still gets an object when loading fails.
    ''' </summary>
    Public Sub New(Datei_ID As Integer, geöffnetVon As String, hatSchreibschutz As Boolean)
        _Datei_ID = Datei_ID
        _geöffnetVon = geöffnetVon
        _hatSchreibschutz = hatSchreibschutz
        ladeDateiinfos()

    End Sub

#End Region

    Public Sub SaveDocinDB()
        ' Passing True puts the local file's bytes into the UPDATE as well as the change timestamp
        ' and user.
        UpdateDocinDB_Arbeitshilfen(True)
    End Sub

    ''' <summary>
    ''' With mitDataSave False, only [letzteAenderung am] and [letzteAenderung von] are updated and
    ''' the file content stays untouched.
    ''' </summary>
    Private Sub UpdateDocinDB_Arbeitshilfen(mitDataSave As Boolean)
        'Die Datei im Dateisystem aktualisieren
        If Not System.IO.File.Exists(_Dateipfad) Or _Dateipfad.Length < 1 Then Exit Sub
        Dim daten As Byte() = modFunction.GetFile(_Dateipfad)
        Dim Endung As String = System.IO.Path.GetExtension(_Dateipfad)
        Dim Rubrik As String = "GARRIBEX"
        Dim ID_Arbeitshilfen As Integer = 2


        Dim sql = String.Empty
        'Verbindung zur Datenbank herstellen
        Using connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            connection.Open()

            ' With mitDataSave the text becomes "SET [Daten]=@Daten,[letzteAenderung am]=...";
            ' without it, the SET clause starts directly with [letzteAenderung am].
            sql = " UPDATE [Vorlagen] SET"
            If mitDataSave Then sql = sql & " [Daten]=@Daten,"
            sql = sql & "[letzteAenderung am]=@letzteAenderungam
                ,[letzteAenderung von]=@letzteAenderungvon
                WHERE ID = @ID"
            Using cmd As New SqlCommand

                cmd.Connection = connection
                cmd.CommandType = CommandType.Text
                cmd.CommandText = sql

                ' @Daten is added only when the SQL contains it, with the array length as size so
                ' the whole file is sent.
                If mitDataSave Then cmd.Parameters.Add("@Daten", SqlDbType.Image, daten.Length).Value = daten
                cmd.Parameters.AddWithValue("@letzteAenderungam", Date.Now)
                cmd.Parameters.AddWithValue("@letzteAenderungvon", frmStart.angemeldeterBenutzer.Kuerzel)
                cmd.Parameters.AddWithValue("@ID", _Datei_ID)
                ' A failed update shows only a message; SaveDocinDB returns normally, so the
                ' caller cannot tell whether the save succeeded.
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern der Vorlage.")
                End Try
            End Using
        End Using
    End Sub

    Private Sub ladeDateiinfos()
        ' Chunk size for copying the blob: GetBytes fills the 100-byte buffer one piece at a time.
        Dim Dateigroesse As Integer = 100
        Dim buffer(Dateigroesse - 1) As Byte
        Dim length As Long
        Dim startIndex As Long = 0
        Dim geleseneDatei As String = ""

        'Pfade ermitteln
        Dim AppdataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' This String_Random result goes before the file name in the local copy's name.
        Dim ZufallsString As String = String_Random(8, 8, "", "", 2, True)

        Dim connectionString As String = Global.IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
        Dim sql As String = " Select [Dateiname],[Anzeigename],[Daten] from [dbo].[Vorlagen] where ID=@ID"

        Try
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand(sql, connection)
                    connection.Open()
                    command.Parameters.Clear()
                    command.Parameters.Add("@ID", SqlDbType.Int).Value = _Datei_ID
                    ' SequentialAccess requires reading the columns in order 0, 1, 2, and lets
                    ' GetBytes stream the blob without loading it whole.
                    Dim reader As SqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.SequentialAccess)
                    'Die Datei aus der DB in das AppData-Verzeichnis kopieren.

                    While reader.Read()
                        geleseneDatei = reader.GetString(0).ToString()
                        _Dateiname = geleseneDatei
                        _Anzeigename = reader.GetString(1)
                        _Endung = IO.Path.GetExtension(geleseneDatei)

                        Using DateiMitZufallsString As New FileStream(AppdataFolder & "\" & ZufallsString _
                                                                    & "_" & geleseneDatei, FileMode.OpenOrCreate _
                                                                        , FileAccess.Write)
                        Using writer As BinaryWriter = New BinaryWriter(DateiMitZufallsString)
                        startIndex = 0
                        ' Example: for a 250-byte blob, reads return 100, 100 and 50. The loop
                        ' writes the two full buffers, and the line after the loop writes the last
                        ' 50. For exactly 200 bytes, the final read returns 0 and nothing more is
                        ' written.
                        length = reader.GetBytes(2, startIndex, buffer, 0, Dateigroesse)
                        Do While length = Dateigroesse
                            writer.Write(buffer)
                            writer.Flush()
                            startIndex = startIndex + Dateigroesse
                            length = reader.GetBytes(2, startIndex, buffer, 0, Dateigroesse)
                        Loop
                        writer.Write(buffer, 0, CInt(length))
                        writer.Flush()
                        writer.Close()
                        DateiMitZufallsString.Close()
                        End Using
                        End Using

                    End While
                    ' The path uses the file name of the last row read, matching the file just
                    ' written.
                    _Dateipfad = AppdataFolder & "\" & ZufallsString _
                                 & "_" & geleseneDatei
                    ' An empty name means no row was found; leaving here still disposes the
                    ' connection through the Using blocks.
                    If geleseneDatei.Length = 0 Then
                        Exit Sub
                    End If
                    connection.Close()
                End Using
            End Using

        Catch ex As Exception
            ' Inside this Catch, Err.Description gives the message of the caught exception.
            MsgBox("Fehler beim Einlesen der Vorlage." _
                   & " Error Beschreibung:" & Err.Description)
        End Try
    End Sub
End Class
