' Represents one unit record from the Einheit table. The parameterless constructor leaves every
' field at its default, while the ID constructor stores the key and at once loads the matching row
' into the private fields. ID and Name are exposed as read/write properties. Load errors are
' reported to the user in a message box rather than thrown, so the caller always gets an object
' back.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class Einheit
    Private _ID As Integer
    Private _Nr As String
    Private _Name As String
    Private _Branche As String
    Private _Adresse As String
    Private _PLZ As String
    Private _Ort As String
    Private _Notizen As String
    Private _Mutterkonzern As Boolean
    Private _Logo As Stream

    ''' <summary>
    ''' Standard Konstruktor
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Konstruktor erwartet eine EinheitID und lädt sämtliche Informationen 
    ''' </summary>
    ''' <param name="ID"></param>
    Public Sub New(ID As Integer)
        ' The key must be stored first, because LadeInformationen reads _ID as the query
        ' parameter.
        _ID = ID
        LadeInformationen()

    End Sub

#Region "Properites"

    Public Property ID As Integer
        Set(value As Integer)
            _ID = value
        End Set
        Get
            Return _ID
        End Get
    End Property

    Public Property Name As String
        Set(value As String)
            _Name = value
        End Set
        Get
            Return _Name
        End Get
    End Property

#End Region
    ''' <summary>
    ''' Lädt die Informationen einer <see cref="Einheit"/>
    ''' </summary>
    Private Sub LadeInformationen()

        Dim Reader As SqlClient.SqlDataReader
        Dim myConnectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim QueryString As String = " SELECT [Nr]
      ,[Name]
      ,[Branche]
      ,[Adresse]
      ,[PLZ]
      ,[Ort]
      ,[Notizen]
      ,[Mutterkonzern]
      ,[Logo]
  FROM [dbo].[Einheit] where ID=@ID"
        Try
            Using Connection As New SqlConnection(myConnectionString)
                Using cmd As New SqlCommand(QueryString, Connection)

                    Connection.Open()
                    cmd.Parameters.Clear()
                    ' The ID goes in as a typed Int parameter, not as text joined into the SQL
                    ' string.
                    cmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    Reader = cmd.ExecuteReader()

                    If Reader.HasRows Then
                        ' Each Read overwrites the fields, so if several rows matched, the last
                        ' one would win. If no row matches, the fields keep their defaults
                        ' (Nothing, False).
                        While Reader.Read()
                            ' The numeric Nr column is stored as text, so 42 becomes "42".
                            _Nr = Reader.GetInt32(0).ToString
                            ' A database NULL in any column makes its Get call throw and jumps to
                            ' the Catch, leaving that field and all later ones unset.
                            _Name = Reader.GetString(1)
                            _Branche = Reader.GetString(2)
                            _Adresse = Reader.GetString(3)
                            _PLZ = Reader.GetString(4)
                            _Ort = Reader.GetString(5)
                            _Notizen = Reader.GetString(6)
                            _Mutterkonzern = Reader.GetBoolean(7)
                            _Logo = Reader.GetStream(8)

                        End While
                    End If
                    Connection.Close()
                End Using
            End Using


        Catch ex As Exception
            ' Err.Description carries the message of the exception caught here.
            MsgBox("Fehler beim Einlesen (Code AH87). Fehler Beschreibung: " & Err.Description)
        End Try


    End Sub
End Class
