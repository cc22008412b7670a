Imports System.IO
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.SqlClient

''' <summary>
''' A work aid or regulation stored as a Word document in SQL Server. An object loads one row and
''' writes its bytes to a temp file for editing. It tracks the editing lock in
''' Arbeitshilfen_InBearbeitung. Changes go back to Arbeitshilfen and its history, and into the
''' overview tables TreeViewIxleRen, Anlage A and Anlage B.
''' </summary>
Public Class Arbeitshilfe

#Region "Variablen"

    ''' <summary>
    ''' Stored as an integer in the Art column. Loading maps 0 to Arbeitshilfe and any other value
    ''' to Regelung.
    ''' </summary>
    Public Enum Art
        ''' <summary>
        ''' Each value is stored through CInt(_ArbeitshilfenArt) by every insert and update in this
        ''' class. The loaders turn 0 back into Arbeitshilfe and every other number into Regelung.
        ''' Renumbering the members would therefore change what is written. A stored 1 reads back as
        ''' Regelung only because every non-zero value does.
        ''' </summary>
        Arbeitshilfe = 0
        Regelung = 1
    End Enum
    ''' <summary>
    ''' Only setzeRisiko uses this enum, to choose which _Risiko_ flag it turns on. Nothing in this
    ''' class writes the numeric values anywhere.
    ''' </summary>
    Public Enum Risikohoehe
        gering = 0
        mittel = 1
        Hoch = 2
    End Enum
    ''' <summary>
    ''' True for objects built by the two template constructors. LadeDateiInformationen picks the
    ''' TreeviewDateien query by it, and SaveDocinDB uses it to choose between inserting a row and
    ''' updating one. SaveDocInArbeitsplatz, SaveDocinDB_Arbeitshilfen and
    ''' SaveDocinDBTCMSEdit_Arbeitshilfen set it to False once the new row's ID is known. A second
    ''' save on the same object therefore updates instead of inserting again.
    ''' </summary>
    Private _IstNeu As Boolean
    ''' <summary>
    ''' The ID passed to the constructor. For template objects it is a TreeviewDateien ID. For
    ''' loaded objects it is the ID in the table chosen by the load flags. The loaders filter on it,
    ''' and several statements use it as the key of the Arbeitshilfen row or of the overview rows.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' LadeDateiInformationen fills this from GetStream over the Daten column. The save methods do
    ''' not read it. They read the bytes back from the temp file at _DateiPfad, which is the copy
    ''' the editor changes.
    ''' </summary>
    Private _Daten As Stream
    Private _Dateiname As String
    Private _Endung As String
    Private _WiederauflageVerpflichtend As Boolean
    ''' <summary>
    ''' Full path of the temp copy in the roaming application data folder, set by
    ''' ladeAusBearbeiteteArbeitshilfen or ladeAusTreviewDateien. Every save reads the document
    ''' bytes from this path and checks its extension. Each save returns without writing when the
    ''' file is not there.
    ''' </summary>
    Private _DateiPfad As String
    Private _Eingespielt As Date
    ''' <summary>
    ''' The version is kept as two integers. Loads read them from VersionUp and VersionLo and the
    ''' saves write them back unchanged. speichereArbeitshilfe joins them with a dot for the export
    ''' property.
    ''' </summary>
    Private _VersionUp As Integer
    Private _VersionLo As Integer
    Private _Kommentar As String
    ''' <summary>
    ''' For new objects this comes from the template's EingespieltVon column; for loaded objects it
    ''' comes from Erstellt von.
    ''' </summary>
    Private _EingespieltVon As String
    ''' <summary>
    ''' Abbreviation of the user who opened the document. The saves write it into Erstellt von and
    ''' letzteAenderung von, and SaveDocinDB copies it to _LetzteAenderungVON on the edit copy path.
    ''' Changing it through GeöffnetVon changes these stamps. It does not change the lock rows,
    ''' which use _geöffnetVonBenutzer.
    ''' </summary>
    Private _geöffnetVon As String
    ''' <summary>
    ''' setzeRisiko sets this flag together with one level flag. Nothing in this class sets any of
    ''' these five fields back to False. Two calls with different levels therefore leave two level
    ''' flags True.
    ''' </summary>
    Private _Risikogesetzt As Boolean = False
    Private _Risiko_gering As Boolean = False
    Private _Risiko_mittel As Boolean = False
    Private _Risiko_hoch As Boolean = False
    Private _Risiko_Betrag As Long = 0
    ''' <summary>
    ''' Stamped when the object is made; a load replaces it only when the row has a creation date.
    ''' </summary>
    Private _ErstelltAM As Date = Now()
    ''' <summary>
    ''' The template constructors set this to the user's abbreviation.
    ''' ladeAusBearbeiteteArbeitshilfen sets it from Erstellt von, but only when the row has a
    ''' creation date. When it stays Nothing, UpdateDocinDB_Arbeitshilfen writes _geöffnetVon in its
    ''' place.
    ''' </summary>
    Private _ErstelltVon As String
    ''' <summary>
    ''' Holds Date.MinValue until a load finds a last-change date or a save stamps it. The overview
    ''' updates write it to Stand am, so its value at save time decides what the overview tables
    ''' show.
    ''' </summary>
    Private _LetzteAenderungAM As Date
    Private _LetzteAenderungVON As String = ""
    ''' <summary>
    ''' Every insert and update writes this into InhaltSuche. A load replaces it when the column is
    ''' not NULL, and UpdateInhaltSucheArbeitshilfen writes it on its own.
    ''' </summary>
    Private _InhaltSuche As String = ""            'wird immer aktuallisiert
    ''' <summary>
    ''' Starts at 1. Only SaveDocInArbeitsplatz writes Einheit_ID, and it first replaces this value
    ''' with the unit of the logged-in session. This class therefore never stores the default.
    ''' </summary>
    Private _Einheit_ID As Integer = 1
    ''' <summary>
    ''' Stored in Kontrolle am only when _KontrolleVon is not empty; otherwise the saves write NULL.
    ''' UpdateKontrolle is the exception and writes the date as it is.
    ''' </summary>
    Private _KontrolleAM As Date
    Private _KontrolleVon As String = ""
    ''' <summary>
    ''' Each flag matches a checkbox form field of the same name, and LadeDateiVariablen sets it.
    ''' The _NA, _J and _N members of a group are separate booleans. Nothing here keeps at most one
    ''' of a group True, so a file with two boxes ticked sets two flags.
    ''' </summary>
    Private _GARRIBEX_BA_NA As Boolean = False
    Private _GARRIBEX_BA_J As Boolean = False
    Private _GARRIBEX_BA_N As Boolean = False
    Private _GARRIBEX_intern As Boolean = False
    Private _GARRIBEX_extern As Boolean = False
    Private _GARRIBEX_details As Boolean = False
    Private _GARRIBEX_PE_NA As Boolean = False
    Private _GARRIBEX_PE_J As Boolean = False
    Private _GARRIBEX_PE_N As Boolean = False
    Private _GARRIBEX_KN_NA As Boolean = False
    Private _GARRIBEX_KN_J As Boolean = False
    Private _GARRIBEX_KN_N As Boolean = False
    Private _GARRIBEX_ZF_NA As Boolean = False
    Private _GARRIBEX_ZF_J As Boolean = False
    Private _GARRIBEX_ZF_N As Boolean = False
    Private _GARRIBEX_NW_NA As Boolean = False
    Private _GARRIBEX_NW_J As Boolean = False
    Private _GARRIBEX_NW_N As Boolean = False
    ''' <summary>
    ''' Stored in Wiederaufnahme am only when _WiederaufnahmeDurch is not empty; otherwise the date
    ''' column gets NULL. The loader sets this date only together with the name, and only from a
    ''' non-NULL date.
    ''' </summary>
    Private _WiederauflageAM As Date
    Private _WiederaufnahmeDurch As String = ""
    Private _Anzeigename As String = ""
    ''' <summary>
    ''' Tree parent passed to the template constructors. The two insert methods write it to
    ''' ParentIDRef. The loading constructors set it to 0.
    ''' </summary>
    Private _Treeview_ParentID As Integer
    ''' <summary>
    ''' LadeDateiVariablen fills these from a two-column table that begins with a Name: cell. The
    ''' saves write them to the Anlage A overview rows of regulations.
    ''' </summary>
    Private _ExternName As String = ""
    Private _ExternAnsprechpartner As String = ""
    ''' <summary>
    ''' Chooses which overview tables each save touches. Arbeitshilfe updates the board table
    ''' TreeViewIxleRen and Anlage B; Regelung updates Anlage A.
    ''' </summary>
    Private _ArbeitshilfenArt As Art
    Private _AHStatus As DateiStatus = DateiStatus.geschlossen
    ''' <summary>
    ''' ID of the Arbeitshilfen row that locks, updates and history copies address. The loading
    ''' constructors copy _ID into it. SaveDocInArbeitsplatz and SaveDocinDB_Arbeitshilfen replace
    ''' it with the identity of the inserted row. Template objects keep 0 until they are saved.
    ''' </summary>
    Private _intArbeitshilfeID As Integer = 0
    ''' <summary>
    ''' ID of the edit copy row. It becomes _ID when the object is loaded from
    ''' Arbeitshilfen_IxleRen. It becomes the new identity when SaveDocinDBTCMSEdit_Arbeitshilfen
    ''' makes a copy. Otherwise it stays 0.
    ''' </summary>
    Private _intArbeitshilfeTCMSID As Integer = 0
    Private _Index As String = ""
    ''' <summary>
    ''' _istFreigegeben is loaded from the row and written back by every save. When it is True, the
    ''' update and insert methods also refresh the overview rows. _warFreigegeben is never loaded
    ''' and only its property sets it True. SaveDocinDB then copies the approved version to history
    ''' first and resets the flag.
    ''' </summary>
    Private _istFreigegeben As Boolean = False
    Private _warFreigegeben As Boolean = False
    ''' <summary>
    ''' The overview updates match their rows on RefParentID or RefID with this key. The template
    ''' constructors set it to the tree parent, and ladeAusBearbeiteteArbeitshilfen reads it from
    ''' ParentIDRef.
    ''' </summary>
    Private _ParentIDRef As Integer = 0
    ''' <summary>
    ''' Only the four-argument constructor sets these flags. Both loaders read them to build their
    ''' FROM clause, and SaveDocinDB also branches on _ausTCMSAHLaden.
    ''' </summary>
    Private _ausHistorieLaden As Boolean = False
    Private _ausTCMSAHLaden As Boolean = False
    ''' <summary>
    ''' Template objects set this to the template ID, loads read it from ID_Orginal, and both insert
    ''' methods write it back. setProzess_Name finds the tree node of a row through this value.
    ''' </summary>
    Private _ID_Orginal As Integer = 0                       'wird für übergang HB ==> GARRIBEX benötigt
    Private _SollzeitenEingehalten As Boolean = False        'wird aus GARRIBEX geholt
    ''' <summary>
    ''' Only SaveDocInArbeitsplatz writes this. setProzess_Name fills the column in the database for
    ''' rows where it is NULL or empty, and it does not touch this field.
    ''' </summary>
    Private _Prozess As String = ""
    ''' <summary>
    ''' Each constructor, sperreAP and entsperreAP read this again from the lock table. It is True
    ''' while any user holds a lock on the document, this user included.
    ''' </summary>
    Private _InBenutzung As Boolean = False         'ist die AH zum Bearbeiten geöffnet
    ''' <summary>
    ''' Nothing for objects built from an abbreviation. sperreAP and UpdateLastCheck read its
    ''' BenutzerID without a check. entsperreAP returns early when it is Nothing.
    ''' </summary>
    Private _geöffnetVonBenutzer As Benutzer
    Private _dateLastcheck As DateTime
    ''' <summary>
    ''' Every load reads this from the Intervall column, and every insert and update writes it back
    ''' unchanged.
    ''' </summary>
    Private _intervall As Integer
#End Region


#Region "Eigenschaften"

    Public Property Daten As System.IO.Stream
        Get
            Return _Daten
        End Get
        Set(value As Stream)
            _Daten = value
        End Set
    End Property
    ''' <summary>
    ''' Local time of the last lock insert or refresh.
    ''' </summary>
    Public Property Lastcheck As DateTime
        Get
            Return _dateLastcheck
        End Get
        Set(value As DateTime)
            _dateLastcheck = value
        End Set
    End Property
    Public Property Intervall As Integer
        Get
            Return _intervall
        End Get
        Set(value As Integer)
            _intervall = value
        End Set
    End Property
    Public Property InBenutzung As Boolean
        Get
            Return _InBenutzung
        End Get
        Set(value As Boolean)
            _InBenutzung = value
        End Set
    End Property
    Public Property InhaltSuche As String
        Get
            Return _InhaltSuche
        End Get
        Set(value As String)
            _InhaltSuche = value
        End Set
    End Property
    ''' <summary>
    ''' _Endung is kept with its leading dot. The getter removes every dot and the setter adds one,
    ''' so setting "docx" stores ".docx". Reading before a load or set fails, because _Endung starts
    ''' as Nothing.
    ''' </summary>
    Public Property DateiEndung As String
        Get
            Return _Endung.Replace(".", "")
        End Get
        Set(value As String)
            _Endung = "." & value
        End Set
    End Property
    Public Property AHStatus As DateiStatus
        Get
            Return _AHStatus
        End Get
        Set(value As DateiStatus)
            _AHStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Marks the given risk level as chosen. Example: setzeRisiko(Risikohoehe.mittel) sets
    ''' _Risikogesetzt and _Risiko_mittel to True. It leaves _Risiko_gering and _Risiko_hoch as they
    ''' were.
    ''' </summary>
    Public Sub setzeRisiko(AHRisiko As Risikohoehe)

        _Risikogesetzt = True

        ' An Integer cast to Risikohoehe outside 0 to 2 matches no case. It still sets
        ' _Risikogesetzt above, but no level flag changes.
        Select Case AHRisiko
            Case Risikohoehe.gering
                _Risiko_gering = True
            Case Risikohoehe.mittel
                _Risiko_mittel = True
            Case Risikohoehe.Hoch
                _Risiko_hoch = True
        End Select

    End Sub

    ''' <summary>
    ''' Loads every Arbeitshilfen row through the two-argument constructor, so each row runs its own
    ''' queries and writes a temp file. On error AH937 shows and the rows loaded so far are
    ''' returned.
    ''' </summary>
    Public Shared Function getall() As List(Of Arbeitshilfe)
        Dim ergebnis As New List(Of Arbeitshilfe)
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Only the IDs are read here. The constructor called for each ID loads every other column
        ' for that object.
        Dim Abfrage As String = "select ID from [Arbeitshilfen]"
        Try
            Using SqlConn As New SqlConnection(connectionString)
                Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                    Dim SqlReader As SqlDataReader
                    SqlConn.Open()
                    SqlReader = SqlCmd.ExecuteReader()
                    ' With no rows the loop is skipped and the empty list is returned.
                    If SqlReader.HasRows Then
                        While SqlReader.Read
                            ' Each object is built with the logged-in user. Besides reading its
                            ' row, it purges stale locks, counts locks, writes a temp file and
                            ' reads the Anlage B flags. Those calls open their own connections
                            ' while this reader stays open on its connection.
                            ergebnis.Add(New Arbeitshilfe(SqlReader.GetInt32(0), frmStart.angemeldeterBenutzer))
                        End While

                    End If
                    SqlConn.Close()
                End Using
            End Using

        Catch ex As Exception
            ' In a Catch block Visual Basic fills the Err object from the caught exception, so
            ' Err.Description gives its message. The objects built before the failure are still
            ' returned below.
            MsgBox("Fehler beim Einlesen (Code AH937). Fehler Beschreibung: " & Err.Description())
        End Try
        Return ergebnis
    End Function
    ''' <summary>
    ''' Drops every lock of the given user, whatever its age.
    ''' </summary>
    Public Shared Sub loescheInaktiveArbeitshilfenVomBenutzer(ID_Benutzer As Integer)
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Unlike loescheInaktiveArbeitshilfen, this ignores checkdate and removes all of the
        ' user's rows. Afterwards istBereitsGeöffnet returns False for this user on every
        ' document. There is no Try here, so a database error reaches the caller.
        Dim Abfrage As String = "delete  from [Arbeitshilfen_InBearbeitung] where ID_Benutzer = @1"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = ID_Benutzer
                SqlCmd.ExecuteNonQuery()

            End Using
            SqlConn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Every constructor and istBereitsGeöffnet run this shared purge before they count locks, so
    ''' only live locks are counted. It needs no object state. A database error is not caught and
    ''' reaches the caller.
    ''' </summary>
    Public Shared Sub loescheInaktiveArbeitshilfen()
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Locks whose checkdate is more than 15 minute boundaries old are removed. DATEDIFF counts
        ' boundaries, not full minutes, so a checkdate of 10:00:59 is removed from 10:16:00 on. A
        ' holder has to call UpdateLastCheck within that window to keep the lock.
        Dim Abfrage As String = "delete  from [Arbeitshilfen_InBearbeitung] where DATEDIFF( MINUTE ,  checkdate,GETDATE()) > 15"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.ExecuteNonQuery()

            End Using
            SqlConn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Refreshes this user's lock on the document so that the 15-minute purge keeps it. Needs
    ''' _geöffnetVonBenutzer to be set. Errors here are not caught and reach the caller.
    ''' </summary>
    Public Sub UpdateLastCheck()
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Touches every lock row of this user for the document, so duplicates left by repeated
        ' sperreAP calls all get the new time. With no matching row nothing changes and no error
        ' is raised. A lock that has already been purged is therefore not recreated here.
        Dim Abfrage As String = "Update [Arbeitshilfen_InBearbeitung] set checkdate=getDate() where id_Benutzer=@1 and id_Arbeitshilfe=@2"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = _geöffnetVonBenutzer.BenutzerID
                SqlCmd.Parameters.Add("@2", SqlDbType.Int).Value = _intArbeitshilfeID
                ' Lastcheck takes local time, while the table takes the server's GETDATE().
                _dateLastcheck = Now()
                SqlCmd.ExecuteNonQuery()

            End Using
            SqlConn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Writes _InhaltSuche to row _ID; errors go only to debug output.
    ''' </summary>
    Public Sub UpdateInhaltSucheArbeitshilfen()
        ' The caller sets InhaltSuche first. The target is always Arbeitshilfen row _ID, whichever
        ' table the object was loaded from.
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim Abfrage As String = "Update [Arbeitshilfen] set InhaltSuche=@1 where ID=@2"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                ' No size is given for the NVarChar parameter, so the provider sizes it from the
                ' string.
                SqlCmd.Parameters.Add("@1", SqlDbType.NVarChar).Value = _InhaltSuche
                SqlCmd.Parameters.Add("@2", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()
                Catch ex As Exception
                    Debug.Print(ex.Message)
                End Try

            End Using
            SqlConn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Deletes every lock row of the opening user for this document. Returns at once when the
    ''' object was built with only an abbreviation.
    ''' </summary>
    Public Sub entsperreAP()
        If _geöffnetVonBenutzer Is Nothing Then Exit Sub
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Only this user's rows for the document are removed. Locks of other users stay, so
        ' _InBenutzung can still be True afterwards.
        Dim Abfrage As String = "delete from [Arbeitshilfen_InBearbeitung] where ID_Benutzer=@1 and ID_Arbeitshilfe=@2"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)

                Try
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = _geöffnetVonBenutzer.BenutzerID
                    SqlCmd.Parameters.Add("@2", SqlDbType.Int).Value = _intArbeitshilfeID
                    SqlCmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' A failed delete shows AH225, and the flag below is still read again.
                    MsgBox("Fehler beim Speichern (Code AH225).")
                End Try

            End Using
            SqlConn.Close()
        End Using
        ' Read again after the delete so that the flag reflects the locks that remain.
        _InBenutzung = APinBenutzung()
    End Sub
    ''' <summary>
    ''' Records a lock row for this user and document, with opendate and checkdate both set to
    ''' server time. Nothing here checks for an existing row, so two calls leave two rows;
    ''' entsperreAP removes all of them at once. Needs _geöffnetVonBenutzer, which the constructors
    ''' taking a string leave as Nothing. A failed insert shows AH252 and leaves Lastcheck
    ''' unchanged.
    ''' </summary>
    Public Sub sperreAP()
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' opendate and checkdate both come from GETDATE on the server. The purge compares against
        ' the same clock, so the 15-minute window does not depend on the client clock.
        Dim Abfrage As String = "Insert into [Arbeitshilfen_InBearbeitung] ([Id_Benutzer],[ID_Arbeitshilfe],[opendate],[checkdate]) Values (@1,@2,getdate(),getdate())"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)

                Try
                    SqlCmd.Parameters.Clear()
                    ' When _geöffnetVonBenutzer is Nothing this line throws inside the Try. That
                    ' case also ends in the AH252 message, and no row is written.
                    SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = _geöffnetVonBenutzer.BenutzerID
                    SqlCmd.Parameters.Add("@2", SqlDbType.Int).Value = _intArbeitshilfeID
                    SqlCmd.ExecuteNonQuery()
                    _dateLastcheck = Now()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH252).")
                End Try


            End Using
            SqlConn.Close()
        End Using
        ' Read back from the table, so the flag reflects locks of every user, including the one
        ' just written.
        _InBenutzung = APinBenutzung()
    End Sub
    ''' <summary>
    ''' True when at least one lock row exists for _intArbeitshilfeID, whoever holds it. COUNT
    ''' always returns a row, so ExecuteScalar yields 0 rather than Nothing when there is no lock.
    ''' </summary>
    Private Function APinBenutzung() As Boolean
        ' Holds the count returned by the query, not a user ID.
        Dim _ID_Benutzer As Integer
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim Abfrage As String = "select count(id_Benutzer) from [Arbeitshilfen_InBearbeitung] where id_Arbeitshilfe=@1"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = _intArbeitshilfeID

                ' ExecuteScalar returns an Object, which the assignment converts to Integer.
                _ID_Benutzer = SqlCmd.ExecuteScalar()

            End Using
            SqlConn.Close()
        End Using
        ' Example: two users holding the document give a count of 2 and True. No lock row gives 0
        ' and False.
        Return _ID_Benutzer > 0
    End Function
    ''' <summary>
    ''' Creates a new work aid from a TreeviewDateien template. _IstNeu must be True before
    ''' LadeDateiInformationen, because that method picks the template query by it. ParentID becomes
    ''' both the tree parent and _ParentIDRef, which later finds the overview rows.
    ''' </summary>
    Sub New(ID As Integer, ParentID As Integer, Anzeigename As String, geöffnetVonBenutzer As Benutzer)

        _ID = ID
        _IstNeu = True
        ' The same abbreviation also becomes the creator. A document made from a template is
        ' therefore recorded as created by the user who opened the template.
        _geöffnetVon = geöffnetVonBenutzer.Kuerzel
        _Treeview_ParentID = ParentID
        _ParentIDRef = ParentID
        _Anzeigename = Anzeigename
        _ErstelltVon = geöffnetVonBenutzer.Kuerzel
        _geöffnetVonBenutzer = geöffnetVonBenutzer
        ' The template ID is kept here because the insert later writes it to ID_Orginal, while
        ' _intArbeitshilfeID receives the new row's ID.
        _ID_Orginal = ID
        _InBenutzung = APinBenutzung()
        loescheInaktiveArbeitshilfen()
        ' LadeDateiInformationen reads the TreeviewDateien row because _IstNeu is already True.
        ' ladeAusTreviewDateien then writes the template bytes to disk and sets DateiPfad. Without
        ' that step the saves find no file and stop.
        LadeDateiInformationen()
        ladeAusTreviewDateien()

    End Sub


    ''' <summary>
    ''' Opens an existing document from Arbeitshilfen, from Arbeitshilfen_historie (aushistorie) or
    ''' from Arbeitshilfen_IxleRen (istGARRIBEXEdit). Both flags have to be set before the two load
    ''' calls, which build their FROM clause from them. When both are True, the history table wins.
    ''' </summary>
    Sub New(Datei_ID As Integer, geöffnetVonBenutzer As Benutzer, aushistorie As Boolean, istGARRIBEXEdit As Boolean)
        _ID = Datei_ID
        ' The loaded row is the Arbeitshilfen row this object locks, updates and copies to
        ' history, so both IDs start equal.
        _intArbeitshilfeID = _ID
        _ausHistorieLaden = aushistorie
        _ausTCMSAHLaden = istGARRIBEXEdit
        _IstNeu = False
        _geöffnetVon = geöffnetVonBenutzer.Kuerzel
        _geöffnetVonBenutzer = geöffnetVonBenutzer
        ' A loaded object has no tree parent of its own here. The overview updates use
        ' _ParentIDRef instead, which ladeAusBearbeiteteArbeitshilfen reads from the row.
        _Treeview_ParentID = 0
        ' The purge runs before the count, so a lock older than the window does not mark the
        ' document as in use.
        loescheInaktiveArbeitshilfen()
        _InBenutzung = APinBenutzung()
        LadeDateiInformationen()
        ' Reads the same row as LadeDateiInformationen and overwrites most of the fields that call
        ' set. It also writes the temp file and sets DateiPfad, so it runs last among the loads.
        ladeAusBearbeiteteArbeitshilfen()
    End Sub
    ''' <summary>
    ''' Asks whether this user holds a lock on the document. Stale locks are purged first, so a lock
    ''' past the 15-minute window does not count.
    ''' </summary>
    Public Shared Function istBereitsGeöffnet(ID As Integer, angemeldeterBenutzer As Benutzer) As Boolean
        loescheInaktiveArbeitshilfen()
        Dim _ID_Benutzer As Integer
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' Counts only this user's rows, whereas APinBenutzung counts the rows of every user. The
        ' assignment converts the scalar count to Integer.
        Dim Abfrage As String = "select count(id_Benutzer) from [Arbeitshilfen_InBearbeitung] where id_Arbeitshilfe=@1 and id_Benutzer=@2"

        Using SqlConn As New SqlConnection(connectionString)
            SqlConn.Open()
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@1", SqlDbType.Int).Value = ID
                SqlCmd.Parameters.Add("@2", SqlDbType.Int).Value = angemeldeterBenutzer.BenutzerID
                _ID_Benutzer = SqlCmd.ExecuteScalar
            End Using
            SqlConn.Close()
        End Using
        Return _ID_Benutzer > 0
    End Function
    ''' <summary>
    ''' Opens a document from Arbeitshilfen and also reads its awareness and Information_GL flags
    ''' from Anlage B.
    ''' </summary>
    Sub New(Datei_ID As Integer, geöffnetVonBenutzer As Benutzer)
        ' Unlike the other loading constructors, this one also reads the Anlage B flags after the
        ' row and file are loaded.
        _ID = Datei_ID
        _intArbeitshilfeID = _ID
        _IstNeu = False
        _geöffnetVon = geöffnetVonBenutzer.Kuerzel

        _Treeview_ParentID = 0
        _geöffnetVonBenutzer = geöffnetVonBenutzer
        loescheInaktiveArbeitshilfen()
        _InBenutzung = APinBenutzung()
        LadeDateiInformationen()
        ladeAusBearbeiteteArbeitshilfen()
        ' Runs after the other loads. It sets _GARRIBEX_KN_J and _GARRIBEX_NW_J, which neither of
        ' those loads sets, so the Anlage B values are the ones this object holds.
        lade_Informationen_ausBoard()
    End Sub


    ''' <summary>
    ''' Same load as the Benutzer form, but with only an abbreviation. _geöffnetVonBenutzer stays
    ''' Nothing, so sperreAP and UpdateLastCheck cannot run on this object and entsperreAP does
    ''' nothing.
    ''' </summary>
    Sub New(wennMöglichGeänderteLaden As Boolean, Datei_ID As Integer, geöffnetVon As String)

        _ID = Datei_ID
        _intArbeitshilfeID = _ID
        _IstNeu = False
        _geöffnetVon = geöffnetVon

        _Treeview_ParentID = 0
        ' entsperreAP tests this field and returns early. A lock taken through another object is
        ' therefore never released through this one.
        _geöffnetVonBenutzer = Nothing
        loescheInaktiveArbeitshilfen()
        _InBenutzung = APinBenutzung()
        LadeDateiInformationen()
        ladeAusBearbeiteteArbeitshilfen()

    End Sub
    ''' <summary>
    ''' Same load with a Benutzer object. Unlike the two-argument form, it does not read the Anlage
    ''' B flags.
    ''' </summary>
    Sub New(wennMöglichGeänderteLaden As Boolean, Datei_ID As Integer, geöffnetVonBenutzer As Benutzer)

        _ID = Datei_ID
        _intArbeitshilfeID = _ID
        _IstNeu = False
        _geöffnetVon = geöffnetVonBenutzer.Kuerzel

        _Treeview_ParentID = 0
        _geöffnetVonBenutzer = geöffnetVonBenutzer
        loescheInaktiveArbeitshilfen()
        _InBenutzung = APinBenutzung()
        LadeDateiInformationen()
        ladeAusBearbeiteteArbeitshilfen()

    End Sub
    ''' <summary>
    ''' Template constructor for callers that have only an abbreviation. The resulting object cannot
    ''' lock the document.
    ''' </summary>
    Sub New(ID As Integer, ParentID As Integer, Anzeigename As String, geöffnetVon As String)

        _ID = ID
        _IstNeu = True
        _geöffnetVon = geöffnetVon
        _Treeview_ParentID = ParentID
        _ParentIDRef = ParentID
        _Anzeigename = Anzeigename
        _ErstelltVon = geöffnetVon
        _geöffnetVonBenutzer = Nothing
        _ID_Orginal = ID
        _InBenutzung = APinBenutzung()
        loescheInaktiveArbeitshilfen()
        LadeDateiInformationen()

        ' Writes the template to disk under its plain name and sets DateiPfad, as the Benutzer
        ' form of this constructor does.
        ladeAusTreviewDateien()
    End Sub

#End Region

#Region "Eigenschaften"


    Public Property ID_Orginal As Integer
        Get
            Return _ID_Orginal
        End Get
        Set(value As Integer)
            _ID_Orginal = value
        End Set
    End Property
    ''' <summary>
    ''' Changing this after construction does not reload the object. It only changes the branch
    ''' SaveDocinDB takes.
    ''' </summary>
    Public Property ausTCMSAHLaden As Boolean
        Get
            Return _ausTCMSAHLaden
        End Get
        Set(value As Boolean)
            _ausTCMSAHLaden = value
        End Set
    End Property
    ''' <summary>
    ''' SaveDocinDB reads this to choose the path that copies the approved version to history before
    ''' overwriting it. That path then resets the flag to False.
    ''' </summary>
    Public Property warFreigegeben As Boolean
        Get
            Return _warFreigegeben
        End Get
        Set(value As Boolean)
            _warFreigegeben = value
        End Set
    End Property
    ''' <summary>
    ''' Every save writes this to istFreigegeben. UpdateDocinDB_ArbeitshilfenEDIT sets it True after
    ''' its own update, so the edit copy row is written as approved.
    ''' </summary>
    Public Property istFreigegeben As Boolean
        Get
            Return _istFreigegeben
        End Get
        Set(value As Boolean)
            _istFreigegeben = value
        End Set
    End Property
    Public Property GARRIBEX_KN_NA As Boolean
        Get
            Return _GARRIBEX_KN_NA
        End Get
        Set(value As Boolean)
            _GARRIBEX_KN_NA = value
        End Set
    End Property
    Public Property GARRIBEX_KN_J As Boolean
        Get
            Return _GARRIBEX_KN_J
        End Get
        Set(value As Boolean)
            _GARRIBEX_KN_J = value
        End Set
    End Property
    Public Property GARRIBEX_KN_N As Boolean
        Get
            Return _GARRIBEX_KN_N
        End Get
        Set(value As Boolean)
            _GARRIBEX_KN_N = value
        End Set
    End Property
    Public Property GARRIBEX_PE_NA As Boolean
        Get
            Return _GARRIBEX_PE_NA
        End Get
        Set(value As Boolean)
            _GARRIBEX_PE_NA = value
        End Set
    End Property
    Public Property GARRIBEX_PE_J As Boolean
        Get
            Return _GARRIBEX_PE_J
        End Get
        Set(value As Boolean)
            _GARRIBEX_PE_J = value
        End Set
    End Property
    Public Property GARRIBEX_PE_N As Boolean
        Get
            Return _GARRIBEX_PE_N
        End Get
        Set(value As Boolean)
            _GARRIBEX_PE_N = value
        End Set
    End Property
    Public Property GARRIBEX_NW_NA As Boolean
        Get
            Return _GARRIBEX_NW_NA
        End Get
        Set(value As Boolean)
            _GARRIBEX_NW_NA = value
        End Set
    End Property
    Public Property GARRIBEX_NW_J As Boolean
        Get
            Return _GARRIBEX_NW_J
        End Get
        Set(value As Boolean)
            _GARRIBEX_NW_J = value
        End Set
    End Property
    Public Property GARRIBEX_NW_N As Boolean
        Get
            Return _GARRIBEX_NW_N
        End Get
        Set(value As Boolean)
            _GARRIBEX_NW_N = value
        End Set
    End Property
    Public Property GARRIBEX_ZF_NA As Boolean
        Get
            Return _GARRIBEX_ZF_NA
        End Get
        Set(value As Boolean)
            _GARRIBEX_ZF_NA = value
        End Set
    End Property
    Public Property GARRIBEX_ZF_J As Boolean
        Get
            Return _GARRIBEX_ZF_J
        End Get
        Set(value As Boolean)
            _GARRIBEX_ZF_J = value
        End Set
    End Property
    Public Property GARRIBEX_ZF_N As Boolean
        Get
            Return _GARRIBEX_ZF_N
        End Get
        Set(value As Boolean)
            _GARRIBEX_ZF_N = value
        End Set
    End Property
    Public Property GARRIBEX_BA_NA As Boolean
        Get
            Return _GARRIBEX_BA_NA
        End Get
        Set(value As Boolean)
            _GARRIBEX_BA_NA = value
        End Set
    End Property
    Public Property GARRIBEX_BA_J As Boolean
        Get
            Return _GARRIBEX_BA_J
        End Get
        Set(value As Boolean)
            _GARRIBEX_BA_J = value
        End Set
    End Property
    Public Property GARRIBEX_BA_N As Boolean
        Get
            Return _GARRIBEX_BA_N
        End Get
        Set(value As Boolean)
            _GARRIBEX_BA_N = value
        End Set
    End Property
    Public Property GARRIBEX_intern As Boolean
        Get
            Return _GARRIBEX_intern
        End Get
        Set(value As Boolean)
            _GARRIBEX_intern = value
        End Set
    End Property
    Public Property GARRIBEX_extern As Boolean
        Get
            Return _GARRIBEX_extern
        End Get
        Set(value As Boolean)
            _GARRIBEX_extern = value
        End Set
    End Property
    Public Property GARRIBEX__SollzeitenEingehalten As Boolean
        Get
            Return _SollzeitenEingehalten
        End Get
        Set(value As Boolean)
            _SollzeitenEingehalten = value
        End Set
    End Property
    Public Property GARRIBEX_details As Boolean
        Get
            Return _GARRIBEX_details
        End Get
        Set(value As Boolean)
            _GARRIBEX_details = value
        End Set
    End Property
    ''' <summary>
    ''' Setting this changes whether SaveDocinDB inserts a new row or updates an existing one. The
    ''' load already ran in the constructor, so setting it does not change what was loaded.
    ''' </summary>
    Public Property IstNeu As Boolean
        Get
            Return _IstNeu
        End Get
        Set(value As Boolean)
            _IstNeu = value
        End Set
    End Property
    Public Property WiederauflageVerpflichtend As Boolean
        Get
            Return _WiederauflageVerpflichtend
        End Get
        Set(value As Boolean)
            _WiederauflageVerpflichtend = value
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
    Public Property Prozess As String
        Get
            Return _Prozess
        End Get
        Set(value As String)
            _Prozess = value
        End Set
    End Property

    Public Property ExternAnsprechpartner As String
        Get
            Return _ExternAnsprechpartner
        End Get
        Set(value As String)
            _ExternAnsprechpartner = value
        End Set
    End Property
    Public Property ExternName As String
        Get
            Return _ExternName
        End Get
        Set(value As String)
            _ExternName = value
        End Set
    End Property
    Public Property WiederaufnahmeDurch As String
        Get
            Return _WiederaufnahmeDurch
        End Get
        Set(value As String)
            _WiederaufnahmeDurch = value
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
    Public Property Erstelltvon As String
        Get
            Return _ErstelltVon
        End Get
        Set(value As String)
            _ErstelltVon = value
        End Set
    End Property
    ''' <summary>
    ''' Changing this changes the abbreviation that later saves stamp. The lock rows are keyed by
    ''' _geöffnetVonBenutzer and do not follow it.
    ''' </summary>
    Public Property GeöffnetVon As String
        Get
            Return _geöffnetVon
        End Get
        Set(value As String)
            _geöffnetVon = value
        End Set
    End Property

    Public Property LetzteAenderungVON As String
        Get
            Return _LetzteAenderungVON
        End Get
        Set(value As String)
            _LetzteAenderungVON = value
        End Set
    End Property
    Public Property LetzteAenderungAM As Date
        Get
            Return _LetzteAenderungAM
        End Get
        Set(value As Date)
            _LetzteAenderungAM = value
        End Set
    End Property
    Public Property Kontrollevon As String
        Get
            Return _KontrolleVon
        End Get
        Set(value As String)
            _KontrolleVon = value
        End Set
    End Property
    Public Property WiederauflageAM As Date
        Get
            Return _WiederauflageAM
        End Get
        Set(value As Date)
            _WiederauflageAM = value
        End Set
    End Property
    Public Property ErstelltAm As Date
        Get
            Return _ErstelltAM
        End Get
        Set(value As Date)
            _ErstelltAM = value
        End Set
    End Property

    Public Property kontrolleAm As Date
        Get
            Return _KontrolleAM
        End Get
        Set(value As Date)
            _KontrolleAM = value
        End Set
    End Property
    ''' <summary>
    ''' The loaders set this after the temp file is written. Setting another path makes every save
    ''' read that file instead, and DateiFormat follows its extension.
    ''' </summary>
    Public Property DateiPfad As String
        Get
            Return _DateiPfad
        End Get
        Set(value As String)
            _DateiPfad = value
        End Set
    End Property
    ''' <summary>
    ''' For loaded objects this holds the Dateiname column without extension. For template objects
    ''' it holds name and extension together.
    ''' </summary>
    Public Property Dateiname As String
        Get
            Return _Dateiname
        End Get
        Set(value As String)
            _Dateiname = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' The format the editor loads the file in: a .docx file as OpenXml, any other as Doc.
    ''' </summary>
    Private ReadOnly Property DateiFormat As DocumentFormat
        Get
            ' Example: Plan.DOCX gives .docx after ToLower and is loaded as OpenXml. Plan.doc, and
            ' any other extension, is loaded as Doc.
            Return If(Path.GetExtension(_DateiPfad).ToLower() = ".docx", DocumentFormat.OpenXml, DocumentFormat.Doc)
        End Get
    End Property
    ''' <summary>
    ''' Reads the checkbox form fields and the external task table from the temp file into the
    ''' flags. Flags are only ever set to True here, never reset. If the file is missing, an empty
    ''' document is scanned and nothing changes.
    ''' </summary>
    Private Sub LadeDateiVariablen()
        ' The control only parses the file here and is disposed when the Using block ends.
        Using myRTF As New RichEditControl
        If System.IO.File.Exists(DateiPfad) Then myRTF.LoadDocument(DateiPfad, DateiFormat)
        myRTF.Document.Selection.BeginUpdateDocument()

        With myRTF.Document
            ' Cast to a sequence of FormField so the fields can be walked with For Each.
            Dim allFields = CType(.FormFields, IEnumerable(Of DevExpress.XtraRichEdit.API.Native.FormField))
            ' Each field is taken as a CheckBox and matched by its name. A name not listed below
            ' leaves every flag as it is.
            For Each fld As DevExpress.XtraRichEdit.API.Native.CheckBox In allFields
                If fld Is Nothing Then Continue For
                Select Case fld.Name

                    Case "GARRIBEX_ZF_NA"
                        ' Example: a file whose GARRIBEX_ZF_J box has a checked DefaultState sets
                        ' _GARRIBEX_ZF_J. A file with both ZF_J and ZF_N checked sets both flags.
                        If fld.DefaultState Then _GARRIBEX_ZF_NA = True
                    Case "GARRIBEX_ZF_J"
                        If fld.DefaultState Then _GARRIBEX_ZF_J = True
                    Case "GARRIBEX_ZF_N"
                        If fld.DefaultState Then _GARRIBEX_ZF_N = True
                    Case "GARRIBEX_NW_NA"
                        If fld.DefaultState Then _GARRIBEX_NW_NA = True
                    Case "GARRIBEX_NW_J"
                        If fld.DefaultState Then _GARRIBEX_NW_J = True
                    Case "GARRIBEX_NW_N"
                        If fld.DefaultState Then _GARRIBEX_NW_N = True
                    Case "GARRIBEX_PE_NA"
                        If fld.DefaultState Then _GARRIBEX_PE_NA = True
                    Case "GARRIBEX_PE_J"
                        If fld.DefaultState Then _GARRIBEX_PE_J = True
                    Case "GARRIBEX_PE_N"
                        If fld.DefaultState Then _GARRIBEX_PE_N = True
                    Case "GARRIBEX_BA_NA"
                        If fld.DefaultState Then _GARRIBEX_BA_NA = True
                    Case "GARRIBEX_BA_J"
                        If fld.DefaultState Then _GARRIBEX_BA_J = True
                    Case "GARRIBEX_BA_N"
                        If fld.DefaultState Then _GARRIBEX_BA_N = True
                    Case "GARRIBEX_Intern"
                        If fld.DefaultState Then _GARRIBEX_intern = True
                    Case "GARRIBEX_extern"
                        If fld.DefaultState Then _GARRIBEX_extern = True
                    Case "GARRIBEX_details"
                        If fld.DefaultState Then _GARRIBEX_details = True
                End Select
            Next
        End With

        ' ermittle Name und Ansprechpartner der externen Aufgabenerfüllung
        Dim tables As DevExpress.XtraRichEdit.API.Native.ReadOnlyTableCollection = myRTF.Document.Tables.[Get](myRTF.Document.Range)
        ' Looks for a two-column table whose first cell is exactly "Name:". Cell (0,1) is taken as
        ' the external name and cell (1,1) as the contact. With several such tables, the last one
        ' wins.
        For Each table In tables
            ' Both conditions guard the cell reads below: table(0,1) needs two cells in the first
            ' row, and table(1,1) needs a second row.
            If table.FirstRow.Cells.Count = 2 AndAlso table.Rows.Count >= 2 Then
                Dim cell As DevExpress.XtraRichEdit.API.Native.TableCell = table(0, 0)
                ' GetText returns the cell's plain text, so any extra character fails the match,
                ' such as a trailing space after Name:.
                Dim str As String = myRTF.Document.GetText(cell.ContentRange)
                If str = "Name:" Then
                    cell = table(0, 1)
                    str = myRTF.Document.GetText(cell.ContentRange)
                    _ExternName = str

                    ' The label in cell (1,0) is not checked. Whatever stands in cell (1,1)
                    ' becomes the contact.
                    cell = table(1, 1)
                    str = myRTF.Document.GetText(cell.ContentRange)
                    _ExternAnsprechpartner = str
                End If

            End If
        Next
        End Using

    End Sub

    ''' <summary>
    ''' Reads metadata and the Daten stream. New objects read the TreeviewDateien template; others
    ''' read the table chosen by the load flags. On error AH937 or AH990 shows and the fields stay
    ''' as they were. With several rows the last one wins; with none, nothing changes.
    ''' </summary>
    Private Sub LadeDateiInformationen()
        If _IstNeu Then
            Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
            ' The GetXxx ordinals below follow this column list. Inserting a column shifts every
            ' later ordinal.
            Dim Abfrage As String = " Select [Daten],[Dateiname],[Endung],[Art],[Eingespielt],[VersionUp],[VersionLo],[Kommentar],[WiederauflageTage],[WiederauflageVerpflichtend],[EingespieltVon],[Intervall] From [dbo].[TreeviewDateien] where ID=@ID"
            Try
                Using SqlConn As New SqlConnection(connectionString)
                    Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                        Dim SqlReader As SqlDataReader
                        SqlConn.Open()
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                        SqlReader = SqlCmd.ExecuteReader()
                        If SqlReader.HasRows Then
                            While SqlReader.Read
                                ' GetStream gives a stream over the Daten column of the current
                                ' row.
                                _Daten = SqlReader.GetStream(0)

                                ' GetString throws on NULL. A NULL in any column read without
                                ' IsDBNull ends the read with AH937 and leaves the later fields
                                ' unset.
                                _Dateiname = SqlReader.GetString(1)
                                _Endung = SqlReader.GetString(2)
                                ' IIf maps any value other than 0 to Regelung.
                                _ArbeitshilfenArt = IIf(SqlReader.GetInt32(3) = 0, Art.Arbeitshilfe, Art.Regelung)
                                _Eingespielt = SqlReader.GetDateTime(4)
                                _VersionUp = SqlReader.GetInt32(5)
                                _VersionLo = SqlReader.GetInt32(6)
                                _Kommentar = SqlReader.GetString(7)
                                _WiederauflageVerpflichtend = SqlReader.GetBoolean(9)
                                _EingespieltVon = SqlReader.GetString(10)
                                _intervall = SqlReader.GetInt32(11)

                            End While
                        End If
                        SqlConn.Close()
                    End Using
                End Using

            Catch ex As Exception
                MsgBox("Fehler beim Einlesen (Code AH937). Fehler Beschreibung: " & Err.Description())
            End Try
        Else
            Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
            ' The same column list serves all three source tables, so each of them has to provide
            ' every column named here.
            Dim Abfrage As String = " Select [Daten],[Dateiname],[Endung],[Art],[Eingespielt],[VersionUp],[VersionLo],[Kommentar],[Erstellt von],[ID_Orginal],[InhaltSuche],[Intervall] From [dbo]."
            ' The order of the checks decides precedence: history wins over the edit table.
            If _ausHistorieLaden Then
                Abfrage &= "[Arbeitshilfen_historie]"
            ElseIf _ausTCMSAHLaden Then
                Abfrage &= "[Arbeitshilfen_IxleRen]"
            Else
                Abfrage &= "[Arbeitshilfen]"
            End If
            ' The table name is joined into the text because a SQL parameter cannot stand for a
            ' table name. Only the three fixed names above can appear in it.
            Abfrage &= " where ID=@ID"
            Try
                Using SqlConn As New SqlConnection(connectionString)
                    Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                        Dim SqlReader As SqlDataReader
                        SqlConn.Open()
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                        SqlReader = SqlCmd.ExecuteReader()
                        If SqlReader.HasRows Then
                            While SqlReader.Read
                                _Daten = SqlReader.GetStream(0)

                                _Dateiname = SqlReader.GetString(1)
                                _Endung = SqlReader.GetString(2)
                                _ArbeitshilfenArt = IIf(SqlReader.GetInt32(3) = 0, Art.Arbeitshilfe, Art.Regelung)
                                _Eingespielt = SqlReader.GetDateTime(4)
                                _VersionUp = SqlReader.GetInt32(5)
                                _VersionLo = SqlReader.GetInt32(6)
                                _Kommentar = SqlReader.GetString(7)
                                ' Column 8 is Erstellt von, kept in _EingespieltVon.
                                _EingespieltVon = SqlReader.GetString(8)
                                ' A loaded object takes ID_Orginal from the row. Both insert
                                ' methods in this class write that column from _ID_Orginal.
                                _ID_Orginal = SqlReader.GetInt32(9)
                                ' InhaltSuche is the only column here checked for NULL. A NULL in
                                ' any other column throws and AH990 shows.
                                If Not SqlReader.IsDBNull(10) Then _InhaltSuche = SqlReader.GetString(10)
                                _intervall = SqlReader.GetInt32(11)
                            End While
                        End If
                        SqlConn.Close()
                    End Using
                End Using
            Catch ex As Exception
                MsgBox("Fehler beim Einlesen (Code AH990). Fehler Beschreibung: " & Err.Description())
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Resets the awareness flags, then sets KN_J and NW_J from the Anlage B row of _ID. Without a
    ''' row, the three awareness flags stay False and NW_J keeps its earlier value.
    ''' </summary>
    Private Sub lade_Informationen_ausBoard()
        _GARRIBEX_KN_J = False
        _GARRIBEX_KN_N = False
        _GARRIBEX_KN_NA = False
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' A document can have several Anlage B rows. The last row read decides both flags.
        Dim Abfrage As String = " Select [Kenntnisnahme],[Information_GL] from [dbo].[TreeViewIxleRenAnlageB] where [ArbeitshilfeID]=@ID"
        Try
            Using SqlConn As New SqlConnection(connectionString)
                Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                    Dim SqlReader As SqlDataReader
                    SqlConn.Open()
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    SqlReader = SqlCmd.ExecuteReader()
                    If SqlReader.HasRows Then
                        While SqlReader.Read
                            ' Kenntnisnahme goes to _GARRIBEX_KN_J and Information_GL to
                            ' _GARRIBEX_NW_J. GetBoolean throws on NULL, which shows AH1033.
                            _GARRIBEX_KN_J = (SqlReader.GetBoolean(0))
                            _GARRIBEX_NW_J = SqlReader.GetBoolean(1)
                        End While
                    End If
                    SqlConn.Close()
                End Using
            End Using

        Catch ex As Exception
            MsgBox("Fehler beim Einlesen (Code AH1033). Fehler Beschreibung: " & Err.Description())
        End Try
    End Sub
    ''' <summary>
    ''' Writes Daten of row _ID into a file in the user's roaming application data folder, named
    ''' prefix_Dateiname plus Endung, and reads the row's metadata. The table is chosen by the load
    ''' flags, as in LadeDateiInformationen.
    ''' </summary>
    Private Sub ladeAusBearbeiteteArbeitshilfen()
        ''  Ladet die Anhänge aus der Datenbank in Dateien
        Dim ApplicationPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' The prefix is drawn once per call. It is used both for the file written in the loop and
        ' for DateiPfad after it, so both name the same file.
        Dim Random As String = String_Random(8, 8, "", "", 2, True)
        Dim Abfrage As String = " Select [Dateiname]      
      ,[Endung]
      ,[Daten]
      ,[Anzeigename]
      ,[Art]
      ,[Index]
      ,[Eingespielt]
      ,[VersionUp]
      ,[VersionLo]
      ,[Kommentar]
      ,[Erstellt am]
      ,[Erstellt von]
      ,[letzteAenderung am]
      ,[letzteAenderung von]
      ,[Wiederaufnahme am]
      ,[Wiederaufnahme von]
      ,[Kontrolle am]
      ,[Kontrolle von]
      ,[istFreigegeben]
      ,[ParentIDRef]
      ,[InhaltSuche]
      ,[Intervall]
   From [dbo]."
        If _ausHistorieLaden Then
            Abfrage &= "[Arbeitshilfen_historie]"
        ElseIf _ausTCMSAHLaden Then
            Abfrage &= "[Arbeitshilfen_IxleRen]"
        Else
            Abfrage &= "[Arbeitshilfen]"
        End If
        Abfrage &= " where ID=@ID"



        Dim stream As FileStream
        Dim writer As Global.System.IO.BinaryWriter
        ' The buffer size sets only the number of chunks. The copy below works for any positive
        ' size.
        Dim iBufferSize As Integer = 100
        Dim abyBuffer(iBufferSize - 1) As Byte
        Dim lBytesRead As Long
        Dim lStartPos As Long = 0

        Dim myFilename As String = ""

        Using SqlConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)

                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                SqlConn.Open()
                ' SqlConn.Open runs before this Try. A failed open is therefore not caught here
                ' and reaches the constructor's caller.
                Try
                    ' With SequentialAccess, columns must be read in ascending ordinal order, and
                    ' each only once. So the Daten blob (ordinal 2) has to be streamed to the file
                    ' before Anzeigename and the later columns are read. Reordering the SELECT
                    ' list or the reads below throws at run time.
                    Dim SqlReader As SqlDataReader = SqlCmd.ExecuteReader(CommandBehavior.SequentialAccess)

                    While SqlReader.Read()

                        myFilename = SqlReader.GetString(0).ToString()
                        _Dateiname = myFilename
                        _Endung = SqlReader.GetString(1).ToString()

                        ' A new prefix from String_Random is made for each load.
                        stream = New FileStream(ApplicationPath & "\" & Random & "_" & myFilename & _Endung, FileMode.OpenOrCreate, FileAccess.Write)

                        ' Using writer closes the writer when the block ends. On the normal path
                        ' the explicit Close calls below run first.
                        writer = New BinaryWriter(stream)
                        Using writer
                        lStartPos = 0

                        ' Read bytes (chunk) into the buffer (array):
                        lBytesRead = SqlReader.GetBytes(2, lStartPos, abyBuffer, 0, iBufferSize)
                        ' The blob is copied in 100-byte chunks for as long as each read fills the
                        ' whole buffer. Example: a 250-byte document gives reads of 100, 100 and
                        ' 50 bytes at offsets 0, 100 and 200, and the last 50 are written after
                        ' the loop. For a document of exactly 200 bytes the third read returns 0
                        ' and an empty tail is written.
                        Do While lBytesRead = iBufferSize
                            writer.Write(abyBuffer)
                            writer.Flush()

                            lStartPos = lStartPos + iBufferSize
                            lBytesRead = SqlReader.GetBytes(2, lStartPos, abyBuffer, 0, iBufferSize)
                        Loop

                        ' Write the remaining buffer:
                        writer.Write(abyBuffer, 0, lBytesRead)
                        writer.Flush()
                        writer.Close()
                        stream.Close()
                        End Using

                        _Anzeigename = SqlReader.GetString(3).ToString


                        ' Same mapping as in LadeDateiInformationen, written as If/Else instead of
                        ' IIf.
                        If SqlReader.GetInt32(4) = 0 Then _ArbeitshilfenArt = Art.Arbeitshilfe Else _ArbeitshilfenArt = Art.Regelung
                        ' Index is read without a NULL check. A NULL there throws after the file
                        ' is already on disk; AH1174 shows and DateiPfad is not set.
                        _Index = SqlReader.GetString(5).ToString
                        ' Eingespielt keeps its earlier value when the column is NULL.
                        If Not SqlReader.IsDBNull(6) Then _Eingespielt = SqlReader.GetDateTime(6)
                        ' ToString turns the integer into text, and the assignment converts it
                        ' back to Integer. The value does not change.
                        _VersionUp = SqlReader.GetInt32(7).ToString
                        _VersionLo = SqlReader.GetInt32(8).ToString
                        _Kommentar = SqlReader.GetString(9).ToString
                        ' Date and name are read as pairs; a name column is read only when its
                        ' date is not NULL.
                        If Not SqlReader.IsDBNull(10) Then
                            _ErstelltAM = SqlReader.GetDateTime(10)
                            _ErstelltVon = SqlReader.GetString(11)
                        End If
                        If Not SqlReader.IsDBNull(12) Then
                            _LetzteAenderungAM = SqlReader.GetDateTime(12)
                            _LetzteAenderungVON = SqlReader.GetString(13)
                        End If
                        If Not SqlReader.IsDBNull(14) Then
                            _WiederauflageAM = SqlReader.GetDateTime(14)
                            _WiederaufnahmeDurch = SqlReader.GetString(15)
                        End If
                        If Not SqlReader.IsDBNull(16) Then
                            _KontrolleAM = SqlReader.GetDateTime(16)
                            _KontrolleVon = SqlReader.GetString(17)
                        End If
                        If Not SqlReader.IsDBNull(18) Then
                            ' GetSqlBoolean returns a SqlBoolean, which the assignment converts to
                            ' Boolean. The NULL test runs first because a null SqlBoolean cannot
                            ' be converted.
                            _istFreigegeben = SqlReader.GetSqlBoolean(18)
                        Else
                            _istFreigegeben = False
                        End If
                        ' Read without a NULL check. The value becomes _ParentIDRef, the key the
                        ' overview updates of UpdateDocinDB_Arbeitshilfen match on.
                        _ParentIDRef = SqlReader.GetInt32(19)
                        If Not SqlReader.IsDBNull(20) Then
                            _InhaltSuche = SqlReader.GetString(20)
                        Else
                            _InhaltSuche = ""
                        End If
                        ' An edit copy keeps its own ID here, so later updates write back to that
                        ' row.
                        If _ausTCMSAHLaden Then
                            _intArbeitshilfeTCMSID = _ID
                        End If
                        ' Intervall is the last column and is read last, which keeps the order
                        ' SequentialAccess needs.
                        _intervall = SqlReader.GetInt32(21)
                    End While

                    ' Uses the name of the last row read. With no row, myFilename is empty and the
                    ' path names a file that was never written; the save methods then stop at
                    ' their File.Exists check.
                    DateiPfad = ApplicationPath & "\" & Random & "_" & myFilename & _Endung

                    ' The property setter has already stored the same path; this line assigns it
                    ' again.
                    _DateiPfad = DateiPfad

                    ' Leaves before SqlConn.Close runs, but the Using blocks still close the
                    ' connection.
                    If myFilename.Length = 0 Then Exit Sub

                Catch ex As Exception
                    ' An exception before the path is set leaves DateiPfad as it was, even when
                    ' the file was already written.
                    MsgBox("Fehler (Code AH1174). Beschreibung: " & ex.Message())
                End Try
                SqlConn.Close()

            End Using
        End Using


    End Sub
    ''' <summary>
    ''' Writes a template's Daten to the roaming application data folder under its plain name plus
    ''' extension, without a prefix. Templates with the same name therefore share one file. Here
    ''' _Dateiname includes the extension. If Dateiname or Endung is NULL, the concatenation is
    ''' NULL, GetString throws and AH1232 shows.
    ''' </summary>
    Private Sub ladeAusTreviewDateien()
        '  Ladet die Anhänge aus der Datenbank in Dateien
        Dim ApplicationPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim Random As String = String_Random(8, 8, "", "", 2, True)
        ' The concatenation returns name and extension as one column. Ordinal 0 is therefore the
        ' full file name, and the blob is ordinal 1.
        Dim Abfrage As String = "Select Dateiname + Endung, Daten from [TreeViewDateien] where ID=@ID"

        Dim stream As FileStream
        Dim writer As Global.System.IO.BinaryWriter
        Dim iBufferSize As Integer = 100
        Dim abyBuffer(iBufferSize - 1) As Byte
        Dim lBytesRead As Long
        Dim lStartPos As Long = 0

        Dim myFilename As String = ""

        Using SqlConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)

                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                ' As in ladeAusBearbeiteteArbeitshilfen, the open runs before the Try, so a failed
                ' connection reaches the caller instead of showing AH1232.
                SqlConn.Open()
                Try
                    Dim SqlReader As SqlDataReader = SqlCmd.ExecuteReader(CommandBehavior.SequentialAccess)

                    While SqlReader.Read()

                        myFilename = SqlReader.GetString(0).ToString()
                        _Dateiname = myFilename

                        ' FileMode.Create truncates an existing file of that name. A second
                        ' template object with the same name therefore replaces the first object's
                        ' file.
                        stream = New FileStream(ApplicationPath & "\" & myFilename, FileMode.Create, FileAccess.Write)

                        writer = New BinaryWriter(stream)
                        Using writer
                        lStartPos = 0

                        ' Read bytes (chunk) into the buffer (array):
                        lBytesRead = SqlReader.GetBytes(1, lStartPos, abyBuffer, 0, iBufferSize)
                        ' Same chunked copy as in ladeAusBearbeiteteArbeitshilfen, here on ordinal
                        ' 1.
                        Do While lBytesRead = iBufferSize
                            writer.Write(abyBuffer)
                            writer.Flush()

                            lStartPos = lStartPos + iBufferSize
                            lBytesRead = SqlReader.GetBytes(1, lStartPos, abyBuffer, 0, iBufferSize)
                        Loop

                        ' Write the remaining buffer:
                        writer.Write(abyBuffer, 0, lBytesRead)
                        writer.Flush()
                        writer.Close()
                        stream.Close()
                        End Using
                    End While

                    ' With no row, DateiPfad becomes the folder path followed by a backslash. That
                    ' path names a folder, not a file, so File.Exists in the saves returns False.
                    DateiPfad = ApplicationPath & "\" & myFilename


                    If myFilename.Length = 0 Then Exit Sub

                Catch ex As Exception
                    MsgBox("Fehler (Code AH1232). Beschreibung: " & ex.Message())
                End Try
                SqlConn.Close()

            End Using
        End Using


    End Sub

    ''' <summary>
    ''' Marks awareness as given on every Anlage B row of _ID.
    ''' </summary>
    Public Sub UpdateKenntnisnahme()
        Dim Abfrage As String
        Using SqlConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            SqlConn.Open()
            Abfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                               [Kenntnisnahme]=@KN
                                          FROM [dbo].[TreeViewIxleRenAnlageB] where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                ' The value here is always True. Only löscheArbeitshilfe writes Kenntnisnahme
                ' back, as 0.
                SqlCmd.Parameters.Add("@KN", SqlDbType.Bit).Value = True
                ' Rows are matched by ArbeitshilfeID = _ID. With no match nothing changes and no
                ' message shows.
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code AH1259).")
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Writes the control date and person to the board, Anlage B, Anlage A and Arbeitshilfen rows
    ''' of _ID. Each statement has its own error handler and there is no transaction, so a failure
    ''' in one leaves the others written.
    ''' </summary>
    Public Sub UpdateKontrolle()
        Dim Abfrage As String
        Using SqlConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            SqlConn.Open()

            ' Unlike the saves, UpdateKontrolle writes _KontrolleAM even when _KontrolleVon is
            ' empty.
            Abfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                               [Kontrolle am]=@Kontrolleam
                                              ,[Kontrolle durch]=@Kontrolledurch
                                          FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                ' AddWithValue maps a Date to DateTime, the same type the next three statements
                ' name explicitly.
                SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code AH1291).")
                End Try
            End Using

            Abfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                          where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@Kontrolleam", SqlDbType.DateTime).Value = _KontrolleAM
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code AH1310).")
                End Try
            End Using


            Abfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                          where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@Kontrolleam", SqlDbType.DateTime).Value = _KontrolleAM
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code AH1330).")
                End Try
            End Using


            ' Arbeitshilfen names the person column Kontrolle von, while the overview tables call
            ' it Kontrolle durch.
            Abfrage = "Update [dbo].[Arbeitshilfen] SET 
                                              [Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle von]=@Kontrolledurch
                                            where ID=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@Kontrolleam", SqlDbType.DateTime).Value = _KontrolleAM
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Löschen (Code AH1348).")
                End Try
            End Using
            SqlConn.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Resets the overview rows that point to ID, then deletes the Arbeitshilfen row. Because the
    ''' updates set ArbeitshilfeID to 0, a second call finds no overview rows.
    ''' </summary>
    Public Shared Sub löscheArbeitshilfe(ID As Integer)
        Dim Abfrage As String
        Using SqlConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            SqlConn.Open()

            ' Each overview table is reset by ArbeitshilfeID = ID. Rows that point to the document
            ' only through RefTCMSAHID keep their values.
            Abfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                              [NA] = @NA
                                              ,[Ja] =@J
                                              ,[Nein]=@N
                                              ,[ZF_J]=@ZF_J
                                              ,[ZF_N]=@ZF_N
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
                                              ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@NA", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@J", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@N", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                ' The parameter type is NVarChar, but its value is NULL, so the column is simply
                ' set to NULL.
                SqlCmd.Parameters.Add("@Wiederaufnahmeam", SqlDbType.NVarChar).Value = DBNull.Value
                SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                ' Sichtbar stays 1, so the reset rows keep showing with empty status.
                SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                ' ArbeitshilfeID becomes 0 in the same statement whose WHERE matches on it. This
                ' unlinks the row from the document.
                SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Löschen (Code AH1404).")
                End Try
            End Using

            Abfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [AufgabenerfüllungIntern] = @AufgabenerfüllungIntern
                                              ,[AufgabenerfüllungExtern] =@AufgabenerfüllungExtern
                                              ,[AufgabenerfüllungDetails] =@AufgabenerfüllungDetails
                                              ,[AufgabenerfüllungExternName]=@AufgabenerfüllungExternName
                                              ,[AufgabenerfüllungExternAnsprechpartner]=@AufgabenerfüllungExternAnsprechpartner
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[Kontrolle am]=@Kontrolleam
                                              ,[kontrolle durch]=@kontrolledurch
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = False
                SqlCmd.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Löschen (Code AH1443).")
                End Try
            End Using

            Abfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Information_GL]=@KW
                                              ,[Kenntnisnahme]=@KN
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          where [ArbeitshilfeID]=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                SqlCmd.Parameters.Add("@Wiederaufnahmeam", SqlDbType.DateTime).Value = DBNull.Value
                SqlCmd.Parameters.Add("@Kontrolleam", SqlDbType.DateTime).Value = DBNull.Value
                SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                SqlCmd.Parameters.Add("@KW", SqlDbType.Bit).Value = 0
                SqlCmd.Parameters.Add("@KN", SqlDbType.Bit).Value = 0
                SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Löschen (Code AH1478).")
                End Try
            End Using

            ' Runs last, after the overview rows no longer point to ID. History rows and edit
            ' copies of the document are left as they are.
            Abfrage = "DELETE from Arbeitshilfen where ID=@ID"
            Using SqlCmd As New SqlCommand(Abfrage, SqlConn)
                SqlCmd.Parameters.Clear()
                SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    SqlCmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Löschen (Code AH1492).")
                End Try
            End Using
            SqlConn.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Reads the form fields into the object, then updates metadata and overview rows without
    ''' writing the file bytes.
    ''' </summary>
    Public Sub UpdateDocinArbeitshilfen_ohne_Arbeitshilfe()
        ' The flags are read first, so an approved document's overview rows get the file's current
        ' checkboxes. The read only sets flags to True, so a box unticked after an earlier read
        ' stays True on this object.
        LadeDateiVariablen()
        ' False leaves Daten and the last-change date in the row untouched. The other metadata are
        ' still written, and the control columns are cleared.
        UpdateDocinDB_Arbeitshilfen(False)
    End Sub
    ''' <summary>
    ''' Picks how the edited file is written back. The choice depends on whether this is a board
    ''' edit copy, whether the previous version was approved, and whether the row exists yet.
    ''' </summary>
    Public Sub SaveDocinDB()
        ' Edit copy branch: approval, control and follow-up are cleared and the change is stamped
        ' with now and the current user. Only a copy that is not yet in the database is written
        ' here. For an existing copy this branch changes fields on the object only.
        If _ausTCMSAHLaden Then
            ' These fields change on the object only. The copy statement reached below writes
            ' follow-up and control as NULL no matter what they hold.
            _warFreigegeben = False
            _KontrolleVon = ""
            _WiederaufnahmeDurch = ""
            _LetzteAenderungAM = Date.Now()
            _LetzteAenderungVON = _geöffnetVon
            If _IstNeu Then
                SaveDocinDBTCMSEdit_Arbeitshilfen()
            End If
        Else
            ' The approved version is copied to history first, so the history row holds the
            ' content from before this save. Then the approval data is cleared and the row is
            ' overwritten with the file.
            If _warFreigegeben Then
                SaveDocinDBhistory_Arbeitshilfen()
                ' Cleared after the history copy, so the history row keeps the approved version's
                ' control and follow-up, while the update below stores the document without them.
                _warFreigegeben = False
                _KontrolleVon = ""
                _WiederaufnahmeDurch = ""
                ' True writes the file bytes and stamps the change. istFreigegeben keeps its
                ' value, so an approved document also refreshes its overview rows in this call.
                UpdateDocinDB_Arbeitshilfen(True)
            Else
                If _IstNeu Then
                    ' On success _IstNeu becomes False, so the next SaveDocinDB on this object
                    ' takes the update branch.
                    SaveDocinDB_Arbeitshilfen()
                Else
                    ' Here the row is updated first and copied afterwards, so the history row
                    ' holds the content just saved.
                    UpdateDocinDB_Arbeitshilfen(True)
                    SaveDocinDBhistory_Arbeitshilfen()
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Writes the edited file and all metadata into the Arbeitshilfen row oldAH_ID. It then marks
    ''' the object approved and rewrites the edit copy row. It stops without writing when the temp
    ''' file is missing or is not .doc or .docx; the extension check ignores case.
    ''' </summary>
    Public Sub UpdateDocinDB_ArbeitshilfenEDIT(oldAH_ID As Integer)
        ' File.Exists returns False for an empty path, so either test ends the method before any
        ' database work.
        If Not System.IO.File.Exists(_DateiPfad) Or _DateiPfad.Length < 1 Then Exit Sub
        Dim rtfArray As Byte()
        ' The bytes are read before the extension check below, so the file is read even when its
        ' extension is then rejected.
        rtfArray = modFunction.GetFile(_DateiPfad)

        Dim myDocPath As String = Path.GetExtension(_DateiPfad)
        Dim Boardhb As String = "GARRIBEX"
        Dim myBoardHBRef As Integer = 2                             'Boarddok
        'Daten Einspielen
        If myDocPath.ToLower <> ".doc" And myDocPath.ToLower <> ".docx" Then Exit Sub
        Dim SQLAbfrage As String = String.Empty
        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            SQLAbfrage = " UPDATE [Arbeitshilfen] SET 
                [Daten]=@Daten
                ,[Anzeigename]=@Anzeigename
                ,[Dateiname]=@Dateiname
                ,[Index]=@Index
                ,[Endung]=@Endung
                ,[Art]=@art
                ,[Eingespielt]=@Eingespielt
                ,[VersionUp]=@VersionUp
                ,[VersionLo]=@VersionLo
                ,[Kommentar]=@Kommentar
                ,[Erstellt am]=@Erstelltam
                ,[Erstellt von]=@Erstelltvon
                ,[letzteAenderung am]=@letzteAenderungam
                ,[letzteAenderung von]=@letzteAenderungvon
                ,[Wiederaufnahme am]=@Wiederaufnahmeam
                ,[Wiederaufnahme von]=@Wiederaufnahmevon
                ,[Kontrolle am]=@Kontrolleam
                ,[Kontrolle von]=@Kontrollevon
                ,[aktiv]=@aktiv
                ,[gesperrt]=@gesperrt
                ,[gesperrtVon]=@gesperrtVon
                ,[gesperrtAm]=@gesperrtAm
                ,[inPapierkorb]=@inPapierkorb
                ,[istFreigegeben]=@istFreigegeben
                ,[InhaltSuche]=@InhaltSuche
                ,[Intervall]=@intervall
                WHERE ID = @ID"

            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                Cmd.Parameters.Add("@Daten", SqlDbType.Image, rtfArray.Length).Value = rtfArray
                Cmd.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                Cmd.Parameters.AddWithValue("@Dateiname", _Dateiname)
                ' Index is always written as 1.1, whatever _Index was loaded with.
                Cmd.Parameters.AddWithValue("@Index", "1.1")
                Cmd.Parameters.AddWithValue("@Endung", _Endung)
                Cmd.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                Cmd.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                Cmd.Parameters.AddWithValue("@VersionUp", _VersionUp)
                Cmd.Parameters.AddWithValue("@VersionLo", _VersionLo)
                Cmd.Parameters.AddWithValue("@Kommentar", _Kommentar)
                Cmd.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                ' Erstellt von is replaced with the current user on every update.
                Cmd.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)
                ' When no last-change user is known, the creation date and the current user stand
                ' in.
                If _LetzteAenderungVON.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@letzteAenderungam", _ErstelltAM)
                    Cmd.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)
                Else
                    Cmd.Parameters.AddWithValue("@letzteAenderungam", _LetzteAenderungAM)
                    Cmd.Parameters.AddWithValue("@letzteAenderungvon", _LetzteAenderungVON)
                End If
                ' Follow-up and control dates are stored only when a person is named. Otherwise
                ' the date column gets NULL and the name column gets the empty string.
                If _WiederaufnahmeDurch.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                Cmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                If _KontrolleVon.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                Cmd.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                Cmd.Parameters.AddWithValue("@aktiv", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrt", 0)
                Cmd.Parameters.AddWithValue("@gesperrtVon", "")
                Cmd.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                Cmd.Parameters.AddWithValue("@inPapierkorb", 0)
                ' The row comes from the caller's oldAH_ID, not from _intArbeitshilfeID.
                Cmd.Parameters.AddWithValue("@ID", oldAH_ID)
                Cmd.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Cmd.Parameters.AddWithValue("@InhaltSuche", _InhaltSuche)
                Cmd.Parameters.AddWithValue("@intervall", _intervall)
                Try
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH1650).")
                End Try
            End Using

        End Using
        ' Set after the update, so the Arbeitshilfen row keeps the earlier approval state and only
        ' the edit copy row is written as approved.
        _istFreigegeben = True
        ' Writes the edit copy row _intArbeitshilfeTCMSID. That ID is 0 unless the object was
        ' loaded from the edit table or a copy was made.
        UpdateDocinDBTCMSEdit_Arbeitshilfen()
    End Sub
    ''' <summary>
    ''' Updates the Arbeitshilfen row _intArbeitshilfeID. With mitDataSave the file bytes are
    ''' written too and the change is stamped. When the document is approved, the matching overview
    ''' rows are refreshed as well.
    ''' </summary>
    Private Sub UpdateDocinDB_Arbeitshilfen(ByVal mitDataSave As Boolean)
        If Not System.IO.File.Exists(_DateiPfad) Or _DateiPfad.Length < 1 Then Exit Sub
        Dim rtfArray As Byte()
        rtfArray = modFunction.GetFile(_DateiPfad)

        Dim myDocPath As String = Path.GetExtension(_DateiPfad)
        Dim Boardhb As String = "GARRIBEX"
        Dim myBoardHBRef As Integer = 2                             'Boarddok
        'Daten Einspielen
        If myDocPath.ToLower <> ".doc" And myDocPath.ToLower <> ".docx" Then Exit Sub
        Dim SQLAbfrage As String = String.Empty
        ' The statements below share this connection. Each has its own handler and there is no
        ' transaction, so the Arbeitshilfen row can be written while an overview update fails.
        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            ' Example: with mitDataSave the statement begins UPDATE [Arbeitshilfen]
            ' SET[Daten]=@Daten,[Anzeigename]=@Anzeigename. Without it the statement begins
            ' SET[Anzeigename]=@Anzeigename.
            SQLAbfrage = " UPDATE [Arbeitshilfen] SET"
            ' The Daten column and the @Daten parameter below are added under the same condition
            ' and must stay in step. A column added without its parameter makes SQL Server report
            ' an undeclared variable.
            If mitDataSave Then
                SQLAbfrage = SQLAbfrage + "[Daten]=@Daten,"
            End If
            SQLAbfrage = SQLAbfrage + "[Anzeigename]=@Anzeigename
                ,[Dateiname]=@Dateiname
                ,[Index]=@Index
                ,[Endung]=@Endung
                ,[Art]=@art
                ,[Eingespielt]=@Eingespielt
                ,[VersionUp]=@VersionUp
                ,[VersionLo]=@VersionLo
                ,[Kommentar]=@Kommentar
                ,[Erstellt am]=@Erstelltam
                ,[Erstellt von]=@Erstelltvon
                ,[letzteAenderung am]=@letzteAenderungam
                ,[letzteAenderung von]=@letzteAenderungvon
                ,[Wiederaufnahme am]=@Wiederaufnahmeam
                ,[Wiederaufnahme von]=@Wiederaufnahmevon
                ,[Kontrolle am]=@Kontrolleam
                ,[Kontrolle von]=@Kontrollevon
                ,[aktiv]=@aktiv
                ,[gesperrt]=@gesperrt
                ,[gesperrtVon]=@gesperrtVon
                ,[gesperrtAm]=@gesperrtAm
                ,[inPapierkorb]=@inPapierkorb
                ,[istFreigegeben]=@istFreigegeben
                ,[InhaltSuche]=@InhaltSuche
                ,[Intervall]=@intervall
                WHERE ID = @ID"

            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                If mitDataSave Then
                    Cmd.Parameters.Add("@Daten", SqlDbType.Image, rtfArray.Length).Value = rtfArray
                End If
                Cmd.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                Cmd.Parameters.AddWithValue("@Dateiname", _Dateiname)
                Cmd.Parameters.AddWithValue("@Index", "1.1")
                Cmd.Parameters.AddWithValue("@Endung", _Endung)
                Cmd.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                Cmd.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                Cmd.Parameters.AddWithValue("@VersionUp", _VersionUp)
                Cmd.Parameters.AddWithValue("@VersionLo", _VersionLo)
                Cmd.Parameters.AddWithValue("@Kommentar", _Kommentar)
                Cmd.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                ' If with two arguments returns _ErstelltVon unless it is Nothing. An empty string
                ' is kept as it is.
                Cmd.Parameters.AddWithValue("@Erstelltvon", If(_ErstelltVon, _geöffnetVon))
                If mitDataSave Then
                    ' Stamped before the parameters read it. This save's time therefore goes to
                    ' letzteAenderung am and, for an approved document, to Stand am of the
                    ' overview rows.
                    _LetzteAenderungAM = Date.Now()
                    _LetzteAenderungVON = _geöffnetVon
                End If
                ' Without a last-change user the date column gets NULL. The name column always
                ' gets the current user.
                If _LetzteAenderungVON.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@letzteAenderungam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@letzteAenderungam", _LetzteAenderungAM)
                End If
                Cmd.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)
                If _WiederaufnahmeDurch.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                Cmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                ' Every save through this method clears Kontrolle am and Kontrolle von in
                ' Arbeitshilfen.
                Cmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Cmd.Parameters.AddWithValue("@Kontrollevon", DBNull.Value)
                Cmd.Parameters.AddWithValue("@aktiv", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrt", 0)
                Cmd.Parameters.AddWithValue("@gesperrtVon", "")
                Cmd.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                Cmd.Parameters.AddWithValue("@inPapierkorb", 0)
                ' For a loaded object _intArbeitshilfeID equals _ID. After an insert it is the new
                ' row's ID.
                Cmd.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                Cmd.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Cmd.Parameters.AddWithValue("@InhaltSuche", _InhaltSuche)
                Cmd.Parameters.AddWithValue("@intervall", _intervall)

                Try
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH1755).")
                End Try
            End Using


            'IxleRenHighlight Update
            If _istFreigegeben Then
                ' Overview rows are found through _ParentIDRef. For work aids, the board row is
                ' matched by RefParentID and the Anlage B row by RefID. For regulations, the
                ' Anlage A row is matched by RefParentID. Each row gets ArbeitshilfeID set to this
                ' document and RefTCMSAHID set to 0.
                If _ArbeitshilfenArt = Art.Arbeitshilfe Then
                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                                  [NA] = @NA
                                                  ,[Ja] =@J
                                                  ,[Nein]=@N
                                                  ,[ZF_J]=@ZF_J
                                                  ,[ZF_N]=@ZF_N
                                                  ,[Stand am]=@Standam
                                                  ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                                  ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                                  ,[Kontrolle am]=@Kontrolleam
                                                  ,[Kontrolle durch]=@Kontrolledurch
                                                  ,[Sichtbar]=@Sichtbar
                                                  ,[ArbeitshilfeID]=@ArbeitshilfeID
                                                  ,[RefTCMSAHID]=@RefTCMSAHID
                                              FROM [dbo].[TreeViewIxleRen] where [RefParentID]=@ID"
                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                        SqlCmd.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                        SqlCmd.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                        SqlCmd.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                        SqlCmd.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N
                        ' Stand am takes _LetzteAenderungAM. SQL datetime starts in 1753, so a
                        ' field never set (year 1) makes the update fail and show AH1811.
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If

                        SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef
                        SqlCmd.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        Try
                            SqlCmd.ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH1811).")
                        End Try
                    End Using

                    'IxleRen NWListe

                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
	                                          ,[Information_GL]=@NW
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          where [RefID]=@ID"
                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        ' Information_GL takes _GARRIBEX_NW_J, which the file's checkbox or
                        ' lade_Informationen_ausBoard set.
                        If _GARRIBEX_NW_J Then
                            SqlCmd.Parameters.AddWithValue("@NW", True)
                        Else
                            SqlCmd.Parameters.AddWithValue("@NW", False)
                        End If
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If
                        SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef

                        SqlCmd.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        Try
                            SqlCmd.ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH1867).")
                        End Try
                    End Using
                Else
                    'IxleRen Anlage A
                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [AufgabenerfüllungIntern] = @AufgabenerfüllungIntern
                                              ,[AufgabenerfüllungExtern] =@AufgabenerfüllungExtern
                                              ,[AufgabenerfüllungDetails] =@AufgabenerfüllungDetails
                                              ,[AufgabenerfüllungExternName]=@AufgabenerfüllungExternName
                                              ,[AufgabenerfüllungExternAnsprechpartner]=@AufgabenerfüllungExternAnsprechpartner
                                              ,[Stand am]=@Standam
                                              ,[Kontrolle am]=@Kontrolleam
                                              ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [RefParentID]=@ID"
                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                        SqlCmd.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = GARRIBEX_details
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        SqlCmd.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        If _KontrolleVon.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If
                        SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            SqlCmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH2024).")
                        End Try
                    End Using
                End If
            End If
        End Using

    End Sub


    ''' <summary>
    ''' Writes the file and metadata into Arbeitshilfen_IxleRen row _intArbeitshilfeTCMSID,
    ''' linking it back with RefTCMSAHID = _ID. It then sets Stand am to now on the overview rows
    ''' whose RefTCMSAHID equals _ID.
    ''' </summary>
    Private Sub UpdateDocinDBTCMSEdit_Arbeitshilfen()
        If Not System.IO.File.Exists(_DateiPfad) Or _DateiPfad.Length < 1 Then Exit Sub
        Dim rtfArray As Byte()
        rtfArray = modFunction.GetFile(_DateiPfad)

        Dim myDocPath As String = Path.GetExtension(_DateiPfad)
        Dim Boardhb As String = "GARRIBEX"
        Dim myBoardHBRef As Integer = 2                             'Boarddok
        'Daten Einspielen
        If myDocPath.ToLower <> ".doc" And myDocPath.ToLower <> ".docx" Then Exit Sub
        Dim SQLAbfrage As String = String.Empty
        ' As in UpdateDocinDB_Arbeitshilfen, the statements share one connection without a
        ' transaction, so the copy row can be written while an overview update fails.
        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            SQLAbfrage = " UPDATE [Arbeitshilfen_IxleRen] SET 
                 [Daten]=@Daten
                ,[Anzeigename]=@Anzeigename
                ,[Dateiname]=@Dateiname
                ,[Index]=@Index
                ,[Endung]=@Endung
                ,[Art]=@art
                ,[Eingespielt]=@Eingespielt
                ,[VersionUp]=@VersionUp
                ,[VersionLo]=@VersionLo
                ,[Kommentar]=@Kommentar
                ,[Erstellt am]=@Erstelltam
                ,[Erstellt von]=@Erstelltvon
                ,[letzteAenderung am]=@letzteAenderungam
                ,[letzteAenderung von]=@letzteAenderungvon
                ,[Wiederaufnahme am]=@Wiederaufnahmeam
                ,[Wiederaufnahme von]=@Wiederaufnahmevon
                ,[Kontrolle am]=@Kontrolleam
                ,[Kontrolle von]=@Kontrollevon
                ,[aktiv]=@aktiv
                ,[gesperrt]=@gesperrt
                ,[gesperrtVon]=@gesperrtVon
                ,[gesperrtAm]=@gesperrtAm
                ,[inPapierkorb]=@inPapierkorb
                ,[istFreigegeben]=@istFreigegeben
                ,[RefTCMSAHID]=@RefTCMSAHID
                ,[InhaltSuche]=@InhaltSuche
                ,[Intervall]=@intervall
                WHERE ID = @ID"

            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                ' The full bytes of the temp file replace Daten of the edit copy.
                Cmd.Parameters.Add("@Daten", SqlDbType.Image, rtfArray.Length).Value = rtfArray
                Cmd.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                Cmd.Parameters.AddWithValue("@Dateiname", _Dateiname)
                Cmd.Parameters.AddWithValue("@Index", "1.1")
                Cmd.Parameters.AddWithValue("@Endung", _Endung)
                Cmd.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                Cmd.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                Cmd.Parameters.AddWithValue("@VersionUp", _VersionUp)
                Cmd.Parameters.AddWithValue("@VersionLo", _VersionLo)
                Cmd.Parameters.AddWithValue("@Kommentar", _Kommentar)
                Cmd.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                ' Erstellt von is replaced with the current user, as in
                ' UpdateDocinDB_ArbeitshilfenEDIT.
                Cmd.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)
                ' The last change is always stamped with the current time and user here, whatever
                ' the object holds.
                Cmd.Parameters.AddWithValue("@letzteAenderungam", Date.Now())
                Cmd.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)
                If _WiederaufnahmeDurch.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                Cmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                If _KontrolleVon.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                Cmd.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                Cmd.Parameters.AddWithValue("@aktiv", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrt", 0)
                Cmd.Parameters.AddWithValue("@gesperrtVon", "")
                Cmd.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                Cmd.Parameters.AddWithValue("@inPapierkorb", 0)
                ' While _intArbeitshilfeTCMSID is still 0, only a row with ID 0 could match.
                Cmd.Parameters.AddWithValue("@ID", _intArbeitshilfeTCMSID)
                Cmd.Parameters.AddWithValue("@RefTCMSAHID", _ID)
                ' When UpdateDocinDB_ArbeitshilfenEDIT is the caller, this is True, because it
                ' sets the flag just before the call.
                Cmd.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Cmd.Parameters.AddWithValue("@InhaltSuche", _InhaltSuche)
                Cmd.Parameters.AddWithValue("@intervall", _intervall)
                Try
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH2130).")
                End Try
            End Using

            ' Only Stand am changes on the overview rows. Their check marks, follow-up and control
            ' columns are not touched.
            If _ArbeitshilfenArt = Art.Arbeitshilfe Then
                '' Hier soll auch die Boardhighlightliste geupdate werden
                'IxleRen Update
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                              [Stand am]=@Standam
                                          where [RefTCMSAHID]=@ID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()
                    ' Matches overview rows whose RefTCMSAHID is _ID. For an object loaded from
                    ' the edit table, _ID is the copy's ID.
                    SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID

                    Try
                        SqlCmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("Fehler beim Aktualisieren (Code AH2150).")
                    End Try
                End Using

                'IxleRen NWListe

                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                         where [RefTCMSAHID]=@ID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()

                    SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID


                    Try
                        SqlCmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("Fehler beim Aktualisieren (Code AH2168).")
                    End Try
                End Using
            Else
                'IxleRen Anlage A
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [Stand am]=@Standam
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [RefTCMSAHID]=@ID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()
                    SqlCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    Try
                        SqlCmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("Fehler beim Aktualisieren (Code AH2187).")
                    End Try
                End Using
            End If
        End Using


    End Sub

    ''' <summary>
    ''' Creates the edit copy by duplicating Arbeitshilfen row _intArbeitshilfeID inside the same
    ''' table. The copy gets a fresh creation stamp and no follow-up or control. It is not approved
    ''' and has ID_Edit 0. Its new ID goes to _intArbeitshilfeTCMSID, the original's ID_Edit points
    ''' to it, and the overview rows of the original get RefTCMSAHID set to it.
    ''' </summary>
    Private Sub SaveDocinDBTCMSEdit_Arbeitshilfen()
        Dim SQLAbfrage As String = String.Empty
        Dim IxleRenID As Integer

        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            ' INSERT ... SELECT copies the source row on the server. The Daten blob is therefore
            ' not sent from the client, and the temp file is not read here.
            SQLAbfrage = "INSERT INTO [dbo].[Arbeitshilfen]
      ([Daten]
      ,[Anzeigename]
      ,[Art]
      ,[Dateiname]
      ,[Index]
      ,[Endung]
      ,[Eingespielt]
      ,[VersionUp]
      ,[VersionLo]
      ,[Kommentar]
      ,[Erstellt am]
      ,[Erstellt von]
      ,[letzteAenderung am]
      ,[letzteAenderung von]
      ,[Wiederaufnahme am]
      ,[Wiederaufnahme von]
      ,[Kontrolle am]
      ,[Kontrolle von]
      ,[aktiv]
      ,[gesperrt]
      ,[gesperrtVon]
      ,[gesperrtAm]
      ,[inPapierkorb]
      ,[istFreigegeben]
      ,[ParentIDRef]
      ,[ID_Orginal]
      ,[istFertigBearbeitet]
      ,[Prozess]
      ,[ID_Edit]
      ,[InhaltSuche]
      ,[einheit_ID]
      ,[Intervall])
	 (
SELECT 
      [Daten]
      ,[Anzeigename]
      ,[Art]
      ,[Dateiname]
      ,[Index]
      ,[Endung]
      ,[Eingespielt]
      ,[VersionUp]
      ,[VersionLo]
      ,[Kommentar]
      ,getDate()
      ,@Erstelltvon,[letzteAenderung am]
      ,[letzteAenderung von]
      ,NULL
      ,NULL
      ,NULL
      ,NULL
      ,NULL
      ,0
      ,NULL
      ,NULL
      ,0
      ,0
      ,[ParentIDRef]
      ,[ID_Orginal]
      ,0
      ,[Prozess]
      ,0
      ,[InhaltSuche]
      ,[einheit_ID]
      ,[Intervall]
  FROM [dbo].[Arbeitshilfen] where ID=@ID
  ); SELECT SCOPE_IDENTITY()"

            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                ' The source row is _intArbeitshilfeID, the row this object was loaded as.
                Cmd.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                ' A parameter whose value is Nothing counts as not supplied, so an empty string is
                ' sent instead.
                Cmd.Parameters.AddWithValue("@Erstelltvon", If(_geöffnetVon, ""))
                Try
                    ' SCOPE_IDENTITY gives the ID made by the INSERT in this batch. If the source
                    ' row is missing, nothing is inserted and the result is NULL. The conversion
                    ' to Integer then throws, AH2281 shows, and _IstNeu stays True.
                    IxleRenID = Cmd.ExecuteScalar
                    _intArbeitshilfeTCMSID = IxleRenID
                    ' With _IstNeu False, a later SaveDocinDB on this object does not make another
                    ' copy.
                    _IstNeu = False
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH2281).")
                    ' Leaving here skips the linking updates, so no row is pointed at a copy that
                    ' was not made.
                    Exit Sub
                End Try

            End Using

            ' Links the original to its copy. The overview updates below also use
            ' _intArbeitshilfeTCMSID.
            SQLAbfrage = "Update Arbeitshilfen set ID_Edit = @1 where ID=@2"
            Using myCmd As New SqlCommand()
                myCmd.Connection = sqlDBConn
                myCmd.CommandType = CommandType.Text
                myCmd.CommandText = SQLAbfrage
                myCmd.Parameters.AddWithValue("@1", _intArbeitshilfeTCMSID)
                myCmd.Parameters.AddWithValue("@2", _intArbeitshilfeID)
                Try
                    myCmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code AH2302).")
                End Try

            End Using

            ' Work aids link the board and Anlage B rows to the copy. Regulations link the Anlage
            ' A rows.
            If _ArbeitshilfenArt = Art.Arbeitshilfe Then
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set [RefTCMSAHID]=@RefTCMSAHID
                                          FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@ArbeitshilfeID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    SqlCmd.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2325).")
                    End Try

                End Using

                ' The Anlage B rows of the original are linked to the copy. Follow-up and control
                ' are cleared and Stand am is set to now. @ArbeitshilfeID appears in both SET and
                ' WHERE, so that column keeps its value.
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[Information_GL]=@NW
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          where [ArbeitshilfeID]=@ArbeitshilfeID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.AddWithValue("@Standam", Date.Now())
                    SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    ' Here the follow-up and control names become NULL, whereas löscheArbeitshilfe
                    ' writes empty strings for them.
                    SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = DBNull.Value
                    SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                    SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = DBNull.Value
                    SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    If _GARRIBEX_NW_J Then
                        SqlCmd.Parameters.AddWithValue("@NW", True)
                    Else
                        SqlCmd.Parameters.AddWithValue("@NW", False)
                    End If

                    SqlCmd.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2365).")
                    End Try
                End Using

            Else
                ' For regulations, the Anlage A row is reset: the task fields become False and the
                ' external name and contact become NULL.
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [AufgabenerfüllungIntern] = @AufgabenerfüllungIntern
                                              ,[AufgabenerfüllungExtern] =@AufgabenerfüllungExtern
                                              ,[AufgabenerfüllungDetails] =@AufgabenerfüllungDetails
                                              ,[AufgabenerfüllungExternName]=@AufgabenerfüllungExternName
                                              ,[AufgabenerfüllungExternAnsprechpartner]=@AufgabenerfüllungExternAnsprechpartner
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [ArbeitshilfeID]=@ArbeitshilfeID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = False
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = False
                    SqlCmd.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = False
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = DBNull.Value
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = DBNull.Value
                    SqlCmd.Parameters.AddWithValue("@Standam", Date.Now())
                    SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = DBNull.Value
                    SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    SqlCmd.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2403).")
                    End Try
                End Using
            End If

        End Using
    End Sub

    ''' <summary>
    ''' Copies Arbeitshilfen row _ID to history. Then it sets RefTCMSAHID to 0 on the overview rows
    ''' of _intArbeitshilfeID, detaching them from any edit copy.
    ''' </summary>
    Public Sub SaveDocinDBhistory_Arbeitshilfen_GARRIBEXEdit()
        Dim SQLAbfrage As String = String.Empty
        Using SqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            SqlDBConn.Open()
            ' The history row gets its own new ID, and the source ID goes to ID_ARBEITSHILFE. The
            ' INSERT and SELECT column lists pair by position, so a new column has to be added to
            ' both at the same place.
            SQLAbfrage = "INSERT INTO [dbo].[Arbeitshilfen_historie]
           ([ID_ARBEITSHILFE]
           ,[Daten]
           ,[Anzeigename]
           ,[Art]
           ,[Dateiname]
           ,[Index]
           ,[Endung]
           ,[Eingespielt]
           ,[VersionUp]
           ,[VersionLo]
           ,[Kommentar]
           ,[Erstellt am]
           ,[Erstellt von]
           ,[letzteAenderung am]
           ,[letzteAenderung von]
           ,[Wiederaufnahme am]
           ,[Wiederaufnahme von]
           ,[Kontrolle am]
           ,[Kontrolle von]
           ,[aktiv]
           ,[gesperrt]
           ,[gesperrtVon]
           ,[gesperrtAm]
           ,[inPapierkorb]
           ,[istFreigegeben]
           ,[ParentIDRef]
           ,[ID_Orginal]
           ,[InhaltSuche]
           ,[Intervall]
)
	 (
SELECT [ID]
      ,[Daten]
      ,[Anzeigename]
      ,[Art]
      ,[Dateiname]
      ,[Index]
      ,[Endung]
      ,[Eingespielt]
      ,[VersionUp]
      ,[VersionLo]
      ,[Kommentar]
      ,[Erstellt am]
      ,[Erstellt von]
      ,[letzteAenderung am]
      ,[letzteAenderung von]
      ,[Wiederaufnahme am]
      ,[Wiederaufnahme von]
      ,[Kontrolle am]
      ,[Kontrolle von]
      ,[aktiv]
      ,[gesperrt]
      ,[gesperrtVon]
      ,[gesperrtAm]
      ,[inPapierkorb]
      ,[istFreigegeben]
      ,[ParentIDRef]
      ,[ID_Orginal]
      ,[InhaltSuche]
      ,[Intervall]
  FROM [dbo].[Arbeitshilfen] where [ID]=@ID
  )"
            Using cmd As New SqlCommand()
                cmd.Connection = SqlDBConn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = SQLAbfrage
                ' Copies row _ID. The overview updates below match on _intArbeitshilfeID, which
                ' the loading constructors set to the same value.
                cmd.Parameters.AddWithValue("@ID", _ID)
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' A failed copy shows AH2486, and the updates below still run.
                    MsgBox("Fehler beim Speichern (Code AH2486).")
                End Try
            End Using


            If _ArbeitshilfenArt = Art.Arbeitshilfe Then

                ' Only RefTCMSAHID changes. The overview rows keep their check marks and dates.
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                                [RefTCMSAHID] = 0
                                              FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@RefID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2509).")
                    End Try
                End Using

                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                                [RefTCMSAHID] = 0
                                              where [ArbeitshilfeID]=@RefID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2526).")
                    End Try
                End Using
            Else
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                                [RefTCMSAHID] = 0
                                              FROM [dbo].[TreeViewIxleRenAnlageA] where [ArbeitshilfeID]=@RefID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen (Code AH2543).")
                    End Try
                End Using
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Copies _intArbeitshilfeID to history and deletes the edit copies in Arbeitshilfen_IxleRen
    ''' for _ID. It then rewrites the overview rows matched by ArbeitshilfeID.
    ''' </summary>
    Private Sub SaveDocinDBhistory_Arbeitshilfen()
        Dim SQLAbfrage As String = String.Empty
        Using SqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            SqlDBConn.Open()
            ' The INSERT and SELECT column lists pair by position.
            SQLAbfrage = "INSERT INTO [dbo].[Arbeitshilfen_historie]
           ([ID_ARBEITSHILFE]
           ,[Daten]
           ,[Anzeigename]
           ,[Art]
           ,[Dateiname]
           ,[Index]
           ,[Endung]
           ,[Eingespielt]
           ,[VersionUp]
           ,[VersionLo]
           ,[Kommentar]
           ,[Erstellt am]
           ,[Erstellt von]
           ,[letzteAenderung am]
           ,[letzteAenderung von]
           ,[Wiederaufnahme am]
           ,[Wiederaufnahme von]
           ,[Kontrolle am]
           ,[Kontrolle von]
           ,[aktiv]
           ,[gesperrt]
           ,[gesperrtVon]
           ,[gesperrtAm]
           ,[inPapierkorb]
           ,[istFreigegeben]
           ,[ParentIDRef]
           ,[ID_Orginal]
           ,[InhaltSuche]
           ,[Intervall])
	 (
SELECT [ID]
      ,[Daten]
      ,[Anzeigename]
      ,[Art]
      ,[Dateiname]
      ,[Index]
      ,[Endung]
      ,[Eingespielt]
      ,[VersionUp]
      ,[VersionLo]
      ,[Kommentar]
      ,[Erstellt am]
      ,[Erstellt von]
      ,[letzteAenderung am]
      ,[letzteAenderung von]
      ,[Wiederaufnahme am]
      ,[Wiederaufnahme von]
      ,[Kontrolle am]
      ,[Kontrolle von]
      ,[aktiv]
      ,[gesperrt]
      ,[gesperrtVon]
      ,[gesperrtAm]
      ,[inPapierkorb]
      ,[istFreigegeben]
      ,[ParentIDRef]
      ,[ID_Orginal]
      ,[InhaltSuche]
      ,[Intervall]
  FROM [dbo].[Arbeitshilfen] where ID=@ID
  )"
            Using cmd As New SqlCommand()
                cmd.Connection = SqlDBConn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = SQLAbfrage
                ' Copies the row as it stands in the database at this moment, not the temp file.
                cmd.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern der Arbeitshilfe Historie (Code AH2628).")
                End Try
            End Using

            SQLAbfrage = "DELETE FROM [dbo].[Arbeitshilfen_IxleRen] where [ID_ARBEITSHILFE]=@ID"
            Using cmd As New SqlCommand()
                cmd.Connection = SqlDBConn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = SQLAbfrage
                cmd.Parameters.AddWithValue("@ID", _ID)
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' A failed delete shows AH2644, and the overview updates below still run.
                    MsgBox("Fehler beim Löschen (Code AH2644).")
                End Try
            End Using

            ' For work aids, the board and Anlage B rows get the current check marks, control is
            ' cleared and RefTCMSAHID becomes 0. For regulations, the Anlage A task fields are
            ' rewritten.
            If _ArbeitshilfenArt = Art.Arbeitshilfe Then
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                              [NA] = @NA
                                              ,[Ja] =@J
                                              ,[Nein]=@N
                                              ,[ZF_J]=@ZF_J
                                              ,[ZF_N]=@ZF_N
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmevon
                                              ,[Kontrolle am]=@Kontrolleam
                                              ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@RefID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                    SqlCmd.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                    SqlCmd.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                    SqlCmd.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                    SqlCmd.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N
                    ' The board row gets the current time. The Anlage B row below gets
                    ' _LetzteAenderungAM.
                    SqlCmd.Parameters.AddWithValue("@Standam", DateAndTime.Now)
                    SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    ' The loading constructors set _ID and _intArbeitshilfeID to the same value,
                    ' so the matched row keeps its ArbeitshilfeID.
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _ID
                    SqlCmd.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = 0
                    If _WiederaufnahmeDurch.Length = 0 Then
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If
                    SqlCmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                    ' Also clears the object's control person, so later saves on this object write
                    ' no control.
                    _KontrolleVon = ""
                    SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                    SqlCmd.Parameters.AddWithValue("@Kontrolledurch", DBNull.Value)
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Update (Code AH2696)")
                    End Try
                End Using

                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmevon
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[Information_GL]=@NW
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                              ,[RefTCMSAHID]=@RefTCMSAHID
                                          where [ArbeitshilfeID]=@RefID"

                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    ' In the SaveDocinDB path that updates first, this is the time that update
                    ' just stamped. In the approved path, which copies first, it is the value that
                    ' was loaded or set earlier.
                    SqlCmd.Parameters.AddWithValue("@Standam", _LetzteAenderungAM)
                    SqlCmd.Parameters.Add("@NW", SqlDbType.Bit).Value = GARRIBEX_NW_J
                    SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    SqlCmd.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = 0
                    If _WiederaufnahmeDurch.Length = 0 Then
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If
                    SqlCmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                    ' Same clearing as in the board update above; the field is already empty at
                    ' this point.
                    _KontrolleVon = ""
                    SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                    SqlCmd.Parameters.AddWithValue("@Kontrolledurch", DBNull.Value)

                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Aktualisieren (Code AH2737)")
                    End Try
                End Using
            Else

                ' For regulations the task fields come from the file's checkboxes and the external
                ' name table. The control columns are not part of this update.
                SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [AufgabenerfüllungIntern] = @AufgabenerfüllungIntern
                                              ,[AufgabenerfüllungExtern] =@AufgabenerfüllungExtern
                                              ,[AufgabenerfüllungDetails] =@AufgabenerfüllungDetails
                                              ,[AufgabenerfüllungExternName]=@AufgabenerfüllungExternName
                                              ,[AufgabenerfüllungExternAnsprechpartner]=@AufgabenerfüllungExternAnsprechpartner
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [ArbeitshilfeID]=@RefID"
                Using SqlCmd As New SqlCommand(SQLAbfrage, SqlDBConn)
                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                    SqlCmd.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = _GARRIBEX_details
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                    SqlCmd.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner
                    SqlCmd.Parameters.AddWithValue("@Standam", _LetzteAenderungAM)
                    SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    If _WiederaufnahmeDurch.Length = 0 Then
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If
                    SqlCmd.Parameters.AddWithValue("@Wiederaufnahmedurch", _WiederaufnahmeDurch)
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Aktualisieren (Code AH2779).")
                    End Try
                End Using
            End If

        End Using
    End Sub

    ''' <summary>
    ''' Builds a sort key from a dotted number. Each numeric part becomes three digits and a dot,
    ''' non-numeric parts are dropped, and 000 closes the key. Example: 1.2.3 gives 001.002.003.000.
    ''' 4.12 Planung splits into 4 and 12 Planung; only 4 is numeric, so the result is 004.000. A
    ''' name without numeric parts gives 000.
    ''' </summary>
    Private Function getSortierString(SortierAusdruck As String) As String
        Dim ergebnisstring As String
        Dim myString As String = ""
        Dim myWert As Integer = 0
        Dim myWertString As String = ""

        Try
            Dim intervalle As String() = SortierAusdruck.Split(".")
            For index As Integer = 0 To intervalle.Count - 1
                If IsNumeric(intervalle(index)) Then
                    ' A part that IsNumeric accepts but Int32 cannot hold, such as 99999999999,
                    ' throws here; AH2830 shows and the key is empty. A part above 999 gives more
                    ' than three digits: 1234 stays 1234.
                    myWert = Convert.ToInt32(intervalle(index))
                    myString = myWert.ToString("000")
                    ' Formatting to 000, converting back and formatting again gives the same text
                    ' as formatting once.
                    myWertString = myWertString + (CInt(myString)).ToString("000") + "."
                End If
            Next
            ergebnisstring = myWertString + "000"
        Catch ex As Exception
            MsgBox("Fehler (Code AH2830): " & ex.Message)
            ergebnisstring = ""
        End Try
        Return ergebnisstring
    End Function
    ''' <summary>
    ''' Inserts the temp file as a new Arbeitshilfen row with fresh metadata. The comment is empty
    ''' and the creation time is now. There is no last change, the row is not approved and has no
    ''' edit link. The sort key comes from Anzeigename and the unit from the logged-in user. On
    ''' success the new ID goes to _intArbeitshilfeID and _IstNeu becomes False.
    ''' </summary>
    Public Sub SaveDocInArbeitsplatz()
        If Not System.IO.File.Exists(_DateiPfad) Or _DateiPfad.Length < 1 Then Exit Sub
        ' These stamps stay on the object only; the insert writes NULL for the last change.
        _LetzteAenderungVON = _geöffnetVon
        _LetzteAenderungAM = Date.Now()
        ' The unit is taken from the logged-in session at save time.
        _Einheit_ID = frmStart.angemeldeteEinheit.ID

        Dim rtfArray As Byte()
        rtfArray = modFunction.GetFile(_DateiPfad)

        Dim myDocPath As String = Path.GetExtension(_DateiPfad)
        Dim Boardhb As String = "GARRIBEX"
        Dim myBoardHBRef As Integer = 2                             'Boarddok
        'Daten Einspielen
        If myDocPath.ToLower <> ".doc" And myDocPath.ToLower <> ".docx" Then Exit Sub
        Dim SQLAbfrage As String = String.Empty
        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            SQLAbfrage = " insert into [Arbeitshilfen](
[Daten], 
[Anzeigename], 
[Dateiname], 
[Index], 
[Endung],
[Art],
[Eingespielt], 
[VersionUp], 
[VersionLo], 
[Kommentar],
[Erstellt am],
[Erstellt von],
[letzteAenderung am],
[letzteAenderung von],
[Wiederaufnahme am],
[Wiederaufnahme von],
[Kontrolle am],
[Kontrolle von],
[aktiv],
[gesperrt], 
[gesperrtVon], 
[gesperrtAm], 
[inPapierkorb],
[istFreigegeben],
[ParentIDRef],
[ID_Orginal],
[istFertigBearbeitet],
[Prozess], 
[ID_Edit],
[Sortierung],
[InhaltSuche],
[Einheit_ID],
[Intervall]
        )VALUES(
@Daten,
@Anzeigename,
@Dateiname, 
@Index, 
@Endung, 
@art,
@Eingespielt, 
@VersionUp, 
@VersionLo, 
@Kommentar,
@Erstelltam,
@Erstelltvon,
@letzteAenderungam,
@letzteAenderungvon,
@Wiederaufnahmeam,
@Wiederaufnahmevon,
@Kontrolleam,
@Kontrollevon,
@aktiv, 
@gesperrt, 
@gesperrtVon, 
@gesperrtAm, 
@inPapierkorb,
@istFreigegeben,
@ParentIDRef,
@ID_Orginal,
@istFertigBearbeitet,
@Prozess, 
@ID_Edit,
@Sortierung,
@InhaltSuche,
@Einheit_ID,
@Intervall
)"
            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                Cmd.Parameters.Add("@Daten", SqlDbType.Image, rtfArray.Length).Value = rtfArray
                Cmd.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                Cmd.Parameters.AddWithValue("@Dateiname", _Dateiname)
                Cmd.Parameters.AddWithValue("@Index", "1.1")
                Cmd.Parameters.AddWithValue("@Endung", _Endung)
                Cmd.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                Cmd.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                Cmd.Parameters.AddWithValue("@VersionUp", _VersionUp)
                Cmd.Parameters.AddWithValue("@VersionLo", _VersionLo)
                Cmd.Parameters.AddWithValue("@Kommentar", "")
                Cmd.Parameters.AddWithValue("@Erstelltam", Date.Now)
                Cmd.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)
                Cmd.Parameters.AddWithValue("@letzteAenderungam", DBNull.Value)
                Cmd.Parameters.AddWithValue("@letzteAenderungvon", DBNull.Value)

                Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Cmd.Parameters.AddWithValue("@Wiederaufnahmevon", DBNull.Value)
                Cmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Cmd.Parameters.AddWithValue("@Kontrollevon", DBNull.Value)
                Cmd.Parameters.AddWithValue("@aktiv", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrt", 0)
                Cmd.Parameters.AddWithValue("@gesperrtVon", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                Cmd.Parameters.AddWithValue("@inPapierkorb", 0)
                Cmd.Parameters.AddWithValue("@istFreigegeben", False)
                ' ParentIDRef takes _Treeview_ParentID, which the loading constructors set to 0.
                Cmd.Parameters.AddWithValue("@ParentIDRef", _Treeview_ParentID)
                Cmd.Parameters.AddWithValue("@ID_Orginal", _ID_Orginal)
                Cmd.Parameters.AddWithValue("@istFertigBearbeitet", 0)
                Cmd.Parameters.AddWithValue("@Prozess", _Prozess)
                Cmd.Parameters.AddWithValue("@ID_Edit", 0)
                ' The sort key is built from Anzeigename by getSortierString.
                Cmd.Parameters.AddWithValue("@Sortierung", getSortierString(_Anzeigename))
                Cmd.Parameters.AddWithValue("@InhaltSuche", _InhaltSuche)
                Cmd.Parameters.AddWithValue("@Einheit_ID", _Einheit_ID)
                Cmd.Parameters.AddWithValue("@Intervall", _intervall)
                Try
                    Cmd.ExecuteNonQuery()
                    ' The earlier parameters stay attached and this query ignores them. @@IDENTITY
                    ' returns the last identity made in the session, including one made by a
                    ' trigger.
                    Cmd.CommandText = "Select @@IDENTITY"
                    ' @@IDENTITY yields a decimal, which the assignment converts to Integer.
                    _intArbeitshilfeID = Cmd.ExecuteScalar
                    _IstNeu = False
                Catch ex As Exception
                    ' On failure _IstNeu stays True and _intArbeitshilfeID keeps its old value.
                    MsgBox("Fehler beim Speichern (Code AH3019).")
                End Try
            End Using

        End Using
    End Sub


    ''' <summary>
    ''' Exports a copy to myPath. The copy is loaded in the format of its source file and stamped with the exporter, export
    ''' time, module and version as custom properties, plus the title. It is then saved to the same
    ''' path as OpenXml, whatever extension myPath has.
    ''' </summary>
    Public Sub speichereArbeitshilfe(ByVal myPath As String)
        ' The temp file is copied first and the export works on the copy. The temp file itself
        ' therefore gets no properties.
        FileSystem.FileCopy(_DateiPfad, myPath)
        Using myRTF As New DevExpress.XtraRichEdit.RichEditControl
        ' The existence test looks at the temp file, while the load reads the copy at myPath.
        If System.IO.File.Exists(DateiPfad) Then myRTF.LoadDocument(myPath, DateiFormat)

        With myRTF.Document
            .BeginUpdate()
            ' Create a document property bag
            Dim dpBag = .CustomProperties
            dpBag.Add("Exportiert von", CType(frmStart.angemeldeterBenutzer.Kuerzel, Char()))
            dpBag.Add("Exportiert am", Date.Now)
            dpBag.Add("Modul", CType("GARRIBEX", Char()))
            ' Example: VersionUp 2 and VersionLo 5 give "2.5".
            dpBag.Add("AP Version", CType(_VersionUp.ToString & "." & _VersionLo.ToString, Char()))

            ' Assign document natural properties
            .DocumentProperties.Title = _Anzeigename
            .EndUpdate()
            .SaveDocument(myPath, DocumentFormat.OpenXml)

        End With
        End Using

    End Sub

    Private Sub Kopfdaten_einfügen(ByVal myPath As String)

        Dim myRTF = New RichEditControl
        myRTF.LoadDocument(myPath, DocumentFormat.OpenXml)


    End Sub
    ''' <summary>
    ''' Inserts a new row for a document created from a template. ParentIDRef is the tree parent and
    ''' ID_Orginal is the template ID. When the document is approved, the overview rows under
    ''' _ParentIDRef are filled.
    ''' </summary>
    Private Sub SaveDocinDB_Arbeitshilfen()
        If Not System.IO.File.Exists(_DateiPfad) Or _DateiPfad.Length < 1 Then Exit Sub
        ' The object is stamped before the file is read. The insert below calls Date.Now again for
        ' the stored values.
        _LetzteAenderungVON = _geöffnetVon
        _LetzteAenderungAM = Date.Now

        Dim rtfArray As Byte()
        rtfArray = modFunction.GetFile(_DateiPfad)

        Dim myDocPath As String = Path.GetExtension(_DateiPfad)
        Dim Boardhb As String = "GARRIBEX"
        Dim myBoardHBRef As Integer = 2                             'Boarddok
        'Daten Einspielen
        If myDocPath.ToLower <> ".doc" And myDocPath.ToLower <> ".docx" Then Exit Sub
        Dim SQLAbfrage As String = String.Empty
        Using sqlDBConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            sqlDBConn.Open()
            SQLAbfrage = " insert into [Arbeitshilfen](
[Daten], 
[Anzeigename], 
[Dateiname], 
[Index], 
[Endung],
[Art],
[Eingespielt], 
[VersionUp], 
[VersionLo], 
[Kommentar],
[Erstellt am],
[Erstellt von],
[letzteAenderung am],
[letzteAenderung von],
[Wiederaufnahme am],
[Wiederaufnahme von],
[Kontrolle am],
[Kontrolle von],
[aktiv],
[gesperrt], 
[gesperrtVon], 
[gesperrtAm], 
[inPapierkorb],
[istFreigegeben],
[ParentIDRef],
[ID_Orginal],
[InhaltSuche],
[Intervall]
        )VALUES(
@Daten,
@Anzeigename,
@Dateiname, 
@Index, 
@Endung, 
@art,
@Eingespielt, 
@VersionUp, 
@VersionLo, 
@Kommentar,
@Erstelltam,
@Erstelltvon,
@letzteAenderungam,
@letzteAenderungvon,
@Wiederaufnahmeam,
@Wiederaufnahmevon,
@Kontrolleam,
@Kontrollevon,
@aktiv, 
@gesperrt, 
@gesperrtVon, 
@gesperrtAm, 
@inPapierkorb,
@istFreigegeben,
@ParentIDRef,
@ID_Orginal,
@InhaltSuche,
@Intervall
)"
            Using Cmd As New SqlCommand()
                Cmd.Connection = sqlDBConn
                Cmd.CommandType = CommandType.Text
                Cmd.CommandText = SQLAbfrage
                Cmd.Parameters.Add("@Daten", SqlDbType.Image, rtfArray.Length).Value = rtfArray
                Cmd.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                Cmd.Parameters.AddWithValue("@Dateiname", _Dateiname)
                Cmd.Parameters.AddWithValue("@Index", "1.1")
                Cmd.Parameters.AddWithValue("@Endung", _Endung)
                Cmd.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                Cmd.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                Cmd.Parameters.AddWithValue("@VersionUp", _VersionUp)
                Cmd.Parameters.AddWithValue("@VersionLo", _VersionLo)
                Cmd.Parameters.AddWithValue("@Kommentar", _Kommentar)
                ' On insert, creation and last change both get the current time and user.
                Cmd.Parameters.AddWithValue("@Erstelltam", Date.Now)
                Cmd.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)
                Cmd.Parameters.AddWithValue("@letzteAenderungam", Date.Now)
                Cmd.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)
                If _WiederaufnahmeDurch.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                Cmd.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                If _KontrolleVon.Length = 0 Then
                    Cmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    Cmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                Cmd.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                Cmd.Parameters.AddWithValue("@aktiv", DBNull.Value)
                Cmd.Parameters.AddWithValue("@gesperrt", 0)
                Cmd.Parameters.AddWithValue("@gesperrtVon", "")
                Cmd.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                Cmd.Parameters.AddWithValue("@inPapierkorb", 0)
                Cmd.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Cmd.Parameters.AddWithValue("@ParentIDRef", _Treeview_ParentID)
                Cmd.Parameters.AddWithValue("@ID_Orginal", _ID_Orginal)
                Cmd.Parameters.AddWithValue("@InhaltSuche", _InhaltSuche)
                Cmd.Parameters.AddWithValue("@Intervall", _intervall)
                Try
                    Cmd.ExecuteNonQuery()
                    ' Same @@IDENTITY read as in SaveDocInArbeitsplatz. The insert parameters stay
                    ' attached and this query ignores them.
                    Cmd.CommandText = "Select @@IDENTITY"
                    _intArbeitshilfeID = Cmd.ExecuteScalar
                    _IstNeu = False
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code AH3205).")
                    ' Leaving here skips the overview updates when the insert failed, so no
                    ' overview row points at a row that was never written.
                    Exit Sub
                End Try
            End Using

            'IxleRenHighlight Update
            If _istFreigegeben Then
                If _ArbeitshilfenArt = Art.Arbeitshilfe Then
                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRen] Set
                                              [NA] = @NA
                                              ,[Ja] =@J
                                              ,[Nein]=@N
                                              ,[ZF_J]=@ZF_J
                                              ,[ZF_N]=@ZF_N
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
                                              ,[Kontrolle durch]=@Kontrolledurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          FROM [dbo].[TreeViewIxleRen] where [RefParentID]=@RefID"

                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                        SqlCmd.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                        SqlCmd.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                        SqlCmd.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                        SqlCmd.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If

                        SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1

                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        ' @RefID takes _ParentIDRef, the tree parent given to the template
                        ' constructor.
                        SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef

                        Try
                            SqlCmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH3260).")
                        End Try
                    End Using

                    ' Anlage B rows are matched by RefID and board rows by RefParentID, both with
                    ' the same parent value.
                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
	                                          ,[Information_GL]=@NW
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          where [RefID]=@RefID"
                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()
                        If _GARRIBEX_NW_J Then
                            SqlCmd.Parameters.AddWithValue("@NW", True)
                        Else
                            SqlCmd.Parameters.AddWithValue("@NW", False)
                        End If
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If
                        SqlCmd.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            SqlCmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH3310)")
                        End Try
                    End Using

                Else
                    'IxleRen Anlage A
                    SQLAbfrage = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [AufgabenerfüllungIntern] = @AufgabenerfüllungIntern
                                              ,[AufgabenerfüllungExtern] =@AufgabenerfüllungExtern
                                              ,[AufgabenerfüllungDetails] =@AufgabenerfüllungDetails
                                              ,[AufgabenerfüllungExternName]=@AufgabenerfüllungExternName
                                              ,[AufgabenerfüllungExternAnsprechpartner]=@AufgabenerfüllungExternAnsprechpartner
                                              ,[Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [RefParentID]=@RefID"
                    Using SqlCmd As New SqlCommand(SQLAbfrage, sqlDBConn)
                        SqlCmd.Parameters.Clear()
                        SqlCmd.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                        SqlCmd.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = GARRIBEX_details
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                        SqlCmd.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner
                        SqlCmd.Parameters.Add("@Standam", SqlDbType.DateTime).Value = Date.Now()
                        If _WiederaufnahmeDurch.Length = 0 Then
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            SqlCmd.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If

                        SqlCmd.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        SqlCmd.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        SqlCmd.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        SqlCmd.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            SqlCmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("Fehler beim Aktualisieren (Code AH3350).")
                        End Try
                    End Using
                End If
            End If
        End Using

    End Sub


    ''' <summary>
    ''' Walks up the TreeView from myID and returns the Titel of the first node whose ParentID is 1
    ''' or less. Example: node 57 has parent 12, whose parent is 1, so the Titel of node 12 is
    ''' returned. An unknown ID gives Nothing. The parent chain must end at 1 or below, since each
    ''' level recurses once. Errors go to the console and give Nothing.
    ''' </summary>
    Public Shared Function getChldID(myID As Integer) As String
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        ' The three-part name fixes the database as IXLEREN, whatever database the connection
        ' string names.
        Dim Abfrage As String = "select PARENTID,[Titel] From [IXLEREN].[dbo].[TreeView] Where ID = @ID"
        Dim ParentID As Integer
        Dim SQLResult As String
        Dim myString As String
        Try
            Using SqlConn As New SqlConnection(connectionString)
                SqlConn.Open()
                Using SqlCmd As New SqlCommand(Abfrage, SqlConn)

                    SqlCmd.Parameters.Clear()
                    SqlCmd.Parameters.AddWithValue("@ID", myID)
                    Dim SqlReader As SqlDataReader = SqlCmd.ExecuteReader
                    If SqlReader.HasRows = True Then
                        While SqlReader.Read
                            ParentID = SqlReader.GetInt32(0)
                            SQLResult = SqlReader.GetString(1)
                        End While
                    End If
                End Using

            End Using
            ' The connection is closed before the recursive call, so each level holds at most one
            ' open connection at a time.
            If ParentID > 1 Then
                myString = getChldID(ParentID)
            Else
                getChldID = SQLResult
                Exit Function
            End If
            ' The result of the deepest call is handed back unchanged.
            getChldID = myString
        Catch ex As Exception
            ' On error the function returns Nothing, its default value.
            Console.WriteLine(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Fills Prozess for rows where it is NULL or empty. It finds the tree node that references the
    ''' row's ID_Orginal and writes the Titel of that node's top-level ancestor.
    ''' </summary>
    Public Shared Sub setProzess_Name()
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim Abfrage As String
        Dim allData As New List(Of GCData)
        Dim HauptParentID As Integer = 0
        Dim MyData As GCData
        ' Index and Dateiname are read with GetString. A NULL in either throws and the UPSGCN585
        ' message shows, but the rows read before it are still processed below.
        Dim sqlstring = "SELECT ID, [Index], Dateiname, ID_Orginal,Prozess From Arbeitshilfen WHERE  Prozess is Null or Prozess=''"
        Try
            Using mySqlConn As New SqlConnection(connectionString)
                mySqlConn.Open()
                Using mySqlCmd As New SqlCommand(sqlstring, mySqlConn)
                    Dim MyReader As SqlDataReader = mySqlCmd.ExecuteReader()
                    If MyReader.HasRows Then
                        While MyReader.Read()
                            MyData = New GCData
                            MyData.sID = MyReader.GetInt32(0)
                            MyData.sDocument_Index = MyReader.GetString(1)
                            MyData.sModul = ""
                            MyData.sID_Orginal = MyReader.GetInt32(3)
                            MyData.saushandbuch = ""
                            MyData.sDateiname = MyReader.GetString(2)
                            allData.Add(MyData)
                        End While
                    End If
                    MyReader.Close()
                End Using
                mySqlConn.Close()
            End Using
        Catch ex As Exception
            MsgBox("Fehler Code: UPSGCN585")
        End Try

        ' Runs after the reader connection is closed and uses a second connection for the lookups
        ' and updates.
        Using sqlDBConn As New SqlConnection(connectionString)
            sqlDBConn.Open()
            Dim recordcount As Double = 0

            For Each myRecord In allData
                recordcount += 1
                ' Finds the tree node whose ArbeitshilfeID is the row's ID_Orginal, the template
                ' ID.
                Abfrage = "Select [ParentID] From [IXLEREN].[dbo].[TreeView] Where ArbeitshilfeID = @MYID"
                Dim OrginalCMD As New SqlCommand(Abfrage, sqlDBConn)
                OrginalCMD.Parameters.Clear()
                OrginalCMD.Parameters.AddWithValue("@MYID", myRecord.sID_Orginal)
                Try
                    ' ExecuteScalar gives Nothing when no tree node matches, and that becomes 0
                    ' here.
                    HauptParentID = OrginalCMD.ExecuteScalar
                Catch ex As Exception
                    HauptParentID = 0
                    Console.WriteLine(ex.Message)
                End Try

                If HauptParentID > 0 Then
                    Dim myAbleitung = ""
                    ' getChldID climbs from that node's parent to the top-level node, whose Titel
                    ' becomes Prozess.
                    myAbleitung = Arbeitshilfe.getChldID(HauptParentID)
                    Dim myCmd As New SqlCommand(Abfrage, sqlDBConn)
                    If Abfrage.Length > 0 Then

                        Abfrage = "Update Arbeitshilfen set Prozess = @Prozess WHERE ID =@ID"
                        myCmd = New SqlCommand(Abfrage, sqlDBConn)
                        myCmd.Parameters.Clear()
                        myCmd.Parameters.Add("@ID", SqlDbType.Int).Value = myRecord.sID
                        myCmd.Parameters.Add("@Prozess", SqlDbType.NText).Value = myAbleitung
                        ' No Try here. A failed update ends the pass with an exception to the
                        ' caller, after the earlier rows were already updated.
                        myCmd.ExecuteNonQuery()
                    End If
                End If

            Next
            sqlDBConn.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Only AHStatus holds this, and it starts as geschlossen.
    ''' </summary>
    Public Enum DateiStatus
        gespeichert = 0
        geändert = 1
        geschlossen = 2
        geöffnet = 3

    End Enum

    ''' <summary>
    ''' Holds one Arbeitshilfen row for setProzess_Name between the read pass and the update pass.
    ''' </summary>
    Private Structure GCData
        Public sID As Integer
        Public sDocument_Index As String
        Public sModul As String
        Public sID_Orginal As Integer
        Public saushandbuch As String
        Public sDateiname As String
    End Structure

End Class
