Imports System.Data.SqlClient
Imports System.IO
''' <summary>
''' Holds one attachment row from [Arbeitshilfen_Ablage] and the path of its local working copy
''' in the user's application data folder. FrmWord.New(Ablage) opens that copy.
''' </summary>
Public Class Ablage
#Region "Fields"

    Private _Datei_ID As Integer = 0
    Private _hatSchreibschutz As Boolean = True
    Private _Dateiname As String = String.Empty
    Private _Dateipfad As String = String.Empty
    Private _Anzeigename As String = String.Empty
    Private _ID_Arbeitshilfen As Integer = 0
#End Region

#Region "Properties"

    Public ReadOnly Property Anzeigename As String
        Get
            Return _Anzeigename
        End Get
    End Property

    Public ReadOnly Property Dateiname As String
        Get
            Return _Dateiname
        End Get
    End Property

    ''' <summary>
    ''' Path of the local copy written by the constructor.
    ''' </summary>
    Public ReadOnly Property Dateipfad As String
        Get
            Return _Dateipfad
        End Get
    End Property

    ''' <summary>
    ''' ID der Arbeitshilfe, zu der der Anhang gehört ([ID_Arbeitshilfen]).
    ''' </summary>
    Public ReadOnly Property ID_Arbeitshilfen As Integer
        Get
            Return _ID_Arbeitshilfen
        End Get
    End Property

    ''' <summary>
    ''' Gibt an, ob die Datei schreibgeschützt ist.
    ''' </summary>
    Public ReadOnly Property hatSchreibschutz As Boolean
        Get
            Return _hatSchreibschutz
        End Get
    End Property
#End Region

#Region "Constructor"

    ''' <summary>
    ''' Loading runs here, as in Vorlage: creating an instance reads the attachment from the
    ''' database and writes the local file. Load errors show a message box and are not thrown.
    ''' </summary>
    Public Sub New(Datei_ID As Integer, geöffnetVon As String, hatSchreibschutz As Boolean)
        _Datei_ID = Datei_ID
        _hatSchreibschutz = hatSchreibschutz
        ladeDateiinfos()

    End Sub

#End Region

    Private Sub ladeDateiinfos()
        Dim Dateigroesse As Integer = 100
        Dim buffer(Dateigroesse - 1) As Byte
        Dim length As Long
        Dim startIndex As Long = 0
        Dim geleseneDatei As String = ""

        'Pfade ermitteln
        Dim AppdataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim ZufallsString As String = String_Random(8, 8, "", "", 2, True)

        Dim connectionString As String = Global.IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
        Dim sql As String = " Select [Dateiname],[Anzeigename],[ID_Arbeitshilfen],[Daten] from [dbo].[Arbeitshilfen_Ablage] where ID=@ID"

        Try
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand(sql, connection)
                    connection.Open()
                    command.Parameters.Add("@ID", SqlDbType.Int).Value = _Datei_ID
                    ' SequentialAccess requires columns to be read in ascending order, so the
                    ' names and the work aid ID must be read before the [Daten] bytes.
                    Dim reader As SqlDataReader = command.ExecuteReader(System.Data.CommandBehavior.SequentialAccess)
                    'Die Datei aus der DB in das AppData-Verzeichnis kopieren.

                    While reader.Read()
                        geleseneDatei = reader.GetString(0).ToString()
                        _Dateiname = geleseneDatei
                        _Anzeigename = reader.GetString(1)
                        _ID_Arbeitshilfen = reader.GetInt32(2)

                        ' The random prefix gives each load its own file name.
                        Dim DateiMitZufallsString As New FileStream(AppdataFolder & "\" & ZufallsString _
                                                                    & "_" & geleseneDatei, FileMode.OpenOrCreate _
                                                                        , FileAccess.Write)
                        Dim writer As BinaryWriter = New BinaryWriter(DateiMitZufallsString)
                        startIndex = 0
                        ' [Daten] may be NULL; then the local file stays empty.
                        If Not reader.IsDBNull(3) Then
                            ' The bytes are copied in chunks of Dateigroesse; the last read
                            ' returns the remainder (or 0).
                            length = reader.GetBytes(3, startIndex, buffer, 0, Dateigroesse)
                            Do While length = Dateigroesse
                                writer.Write(buffer)
                                writer.Flush()
                                startIndex = startIndex + Dateigroesse
                                length = reader.GetBytes(3, startIndex, buffer, 0, Dateigroesse)
                            Loop
                            writer.Write(buffer, 0, CInt(length))
                        End If
                        writer.Flush()
                        writer.Close()
                        DateiMitZufallsString.Close()

                    End While
                    ' When no row matches, geleseneDatei stays empty and the path ends in "_".
                    _Dateipfad = AppdataFolder & "\" & ZufallsString _
                                 & "_" & geleseneDatei
                    If geleseneDatei.Length = 0 Then
                        Exit Sub
                    End If
                    connection.Close()
                End Using
            End Using

        Catch ex As Exception
            MsgBox("Fehler beim Einlesen des Anhangs." _
                   & " Error Beschreibung:" & Err.Description)
        End Try
    End Sub
End Class
