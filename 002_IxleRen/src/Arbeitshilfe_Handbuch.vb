' Holds one document from TreeviewDateien in memory with its checklist answers, and writes it into
' Arbeitshilfen, Arbeitshilfen_historie and Arbeitshilfen_IxleRen while mirroring the answers onto
' the board tables TreeViewIxleRen, AnlageA and AnlageB. The constructor loads the file row at
' once. Callers then set properties and DateiPfad and call SaveDocinDB, which picks insert,
' update, archive or edit-copy steps from _ausTCMSAHLaden, _warFreigegeben and _IstNeu. An insert
' stores the new identity in _intArbeitshilfeID, which the update, archive and edit-copy steps key
' on, so the insert must come first. Each method opens its own connection and shows SQL errors in
' a message box instead of raising them.
Imports System.Data.SqlClient
Imports System.IO


''' <summary>
''' One board document: the file row from TreeviewDateien, its Arbeitshilfen row with edit copy and
''' history, and the checklist values it writes to TreeViewIxleRen, AnlageA and AnlageB.
''' </summary>
Public Class Arbeitshilfe_Handbuch
    ''' <summary>
    ''' Stored as an int in [Art]. A work aid feeds TreeViewIxleRen and AnlageB, a rule feeds
    ''' AnlageA.
    ''' </summary>
    Public Enum Art
        ''' <summary>
        ''' Value 0. LadeDateiInformationen maps a stored 0 in column Art to this member and any
        ''' other stored value to Regelung, and the saves write it back as CInt, so 0 round-trips
        ''' unchanged.
        ''' </summary>
        Arbeitshilfe
        ''' <summary>
        ''' Value 1, which is what CInt(_ArbeitshilfenArt) writes for this member. A row loaded with
        ''' Art 2 or higher also becomes Regelung and is saved back as 1.
        ''' </summary>
        Regelung
    End Enum
    ''' <summary>
    ''' Only setzeRisiko reads this enum. Each member turns on its own flag field.
    ''' </summary>
    Public Enum Risikohoehe
        gering
        mittel
        Hoch
    End Enum

    ''' <summary>
    ''' Held in _AHStatus, which starts as geschlossen. Nothing in this class changes it except the
    ''' AHStatus setter, so a save does not move it to gespeichert.
    ''' </summary>
    Public Enum DateiStatus
        gespeichert
        geändert
        geschlossen
        geöffnet


    End Enum

    ''' <summary>
    ''' Set True by the constructor. It is cleared only after a successful insert in
    ''' SaveDocinDB_Arbeitshilfen, SaveDocInArbeitsplatz or SaveDocinDBTCMSEdit_Arbeitshilfen.
    ''' SaveDocinDB uses it to choose between insert and update, so a failed insert leaves the
    ''' object on the insert path.
    ''' </summary>
    Private _IstNeu As Boolean
    ''' <summary>
    ''' Key of the TreeviewDateien row passed to the constructor. It is also the value matched as
    ''' ID_ARBEITSHILFE when edit rows are deleted, the RefTCMSAHID stored on the edit copy, and the
    ''' ArbeitshilfeID that board rows are relinked to in SaveDocinDBhistory_Arbeitshilfen.
    ''' </summary>
    Private _ID As Integer
    Private _Daten As System.IO.Stream
    Private _Dateiname As String
    ''' <summary>
    ''' Extension text as read from column Endung. The DateiEndung getter removes every dot from it
    ''' and the setter prefixes one.
    ''' </summary>
    Private _Endung As String
    ''' <summary>
    ''' Filled from column WiederauflageTage. No save in this class writes it back.
    ''' </summary>
    Private _WiederauflageMonate As Integer
    Private _WiederauflageVerpflichtend As Boolean
    Private _DateiPfad As String
    ''' <summary>
    ''' Loaded from the file row. The updates and the two VALUES inserts pass it through unchanged,
    ''' and the edit-copy insert copies Eingespielt from its source row instead.
    ''' </summary>
    Private _Eingespielt As DateTime
    ''' <summary>
    ''' With _VersionLo, read from the file row and written unchanged by every update and VALUES
    ''' insert. Nothing here increments them.
    ''' </summary>
    Private _VersionUp As Integer
    Private _VersionLo As Integer
    Private _Kommentar As String
    Private _EingespieltVon As String


    ''' <summary>
    ''' Kuerzel of the user passed to the constructor. Every update and insert writes it as Erstellt
    ''' von, so a later update replaces the stored creator with whoever has the document open.
    ''' </summary>
    Private _geöffnetVon As String
    ''' <summary>
    ''' Set only by setzeRisiko. No save in this class writes these risk flags.
    ''' </summary>
    Private _Risikogesetzt As Boolean = False
    Private _Risiko_gering As Boolean = False
    Private _Risiko_mittel As Boolean = False
    Private _Risiko_hoch As Boolean = False
    Private _Risiko_Betrag As Long = 0
    ''' <summary>
    ''' Construction time of the object, not of the database row. The three Arbeitshilfen updates
    ''' write it as Erstellt am, while the inserts use a fresh DateTime.Now.
    ''' </summary>
    Private _ErstelltAM As DateTime = Now
    Private _ErstelltVon As String
    ''' <summary>
    ''' Stamped by the save paths just before writing. UpdateDocinDB_Arbeitshilfen and
    ''' SaveDocinDBhistory_Arbeitshilfen also reuse it as Stand am on board rows, so its value at
    ''' call time decides the board timestamp.
    ''' </summary>
    Private _LetzteAenderungAM As DateTime
    Private _LetzteAenderungVON As String = ""
    ''' <summary>
    ''' Only written when _KontrolleVon is non-empty. With an empty _KontrolleVon the saves write
    ''' NULL for Kontrolle am whatever this field holds.
    ''' </summary>
    Private _KontrolleAM As DateTime
    Private _KontrolleVon As String = ""

    ''' <summary>
    ''' Each group of three (NA, J, N) stores one answer as separate flags, and nothing in the class
    ''' keeps only one of a group True. The BA flags are held for callers only: no save in this
    ''' class writes them.
    ''' </summary>
    Private _GARRIBEX_BA_NA As Boolean = False
    Private _GARRIBEX_BA_J As Boolean = False
    Private _GARRIBEX_BA_N As Boolean = False

    ''' <summary>
    ''' Written to the Aufgabenerfüllung Intern, Extern and Details columns of AnlageA when the
    ''' document is a Regelung, and reset to False there when an edit copy is created.
    ''' </summary>
    Private _GARRIBEX_intern As Boolean = False
    Private _GARRIBEX_extern As Boolean = False
    Private _GARRIBEX_details As Boolean = False

    Private _GARRIBEX_PE_NA As Boolean = False
    Private _GARRIBEX_PE_J As Boolean = False
    Private _GARRIBEX_PE_N As Boolean = False

    Private _GARRIBEX_KN_NA As Boolean = False
    Private _GARRIBEX_KN_J As Boolean = False
    Private _GARRIBEX_KN_N As Boolean = False
    ''' <summary>
    ''' Only ZF_J and ZF_N reach the database. ZF_NA is held for callers but no save writes it.
    ''' </summary>
    Private _GARRIBEX_ZF_NA As Boolean = False
    Private _GARRIBEX_ZF_J As Boolean = False
    Private _GARRIBEX_ZF_N As Boolean = False
    ''' <summary>
    ''' Only NW_J is saved, as Information_GL of AnlageB. NW_NA and NW_N are held for callers, and
    ''' NW_N True with NW_J False still writes 0.
    ''' </summary>
    Private _GARRIBEX_NW_NA As Boolean = False
    Private _GARRIBEX_NW_J As Boolean = False
    Private _GARRIBEX_NW_N As Boolean = False
    ''' <summary>
    ''' Written as Wiederaufnahme am only when _WiederaufnahmeDurch is non-empty. Otherwise every
    ''' save passes NULL regardless of this value, so the name decides whether the date counts.
    ''' </summary>
    Private _WiederauflageAM As DateTime
    ''' <summary>
    ''' Empty string means no resubmission; every save tests its Length to choose between this date
    ''' and NULL. SaveDocinDB clears it on the edit-copy and archive-first paths, which makes those
    ''' saves NULL the resubmission date.
    ''' </summary>
    Private _WiederaufnahmeDurch As String = ""
    ''' <summary>
    ''' Written as Anzeigename. SaveDocInArbeitsplatz also turns it into the Sortierung key through
    ''' getSortierString, so a name like 1.2 sorts as 001.002.000.
    ''' </summary>
    Private _Anzeigename As String = ""
    ''' <summary>
    ''' Written as ParentIDRef by the two VALUES inserts. The edit-copy insert copies ParentIDRef
    ''' from its source row instead.
    ''' </summary>
    Private _Treeview_ParentID As Integer
    ''' <summary>
    ''' With _ExternAnsprechpartner, written into the AufgabenerfüllungExtern name and contact
    ''' columns of AnlageA for a Regelung. The edit-copy path writes NULL there instead.
    ''' </summary>
    Private _ExternName As String = ""
    Private _ExternAnsprechpartner As String = ""
    ''' <summary>
    ''' Set only by LadeDateiInformationen from column Art. Every board step branches on it:
    ''' Arbeitshilfe touches TreeViewIxleRen and AnlageB, anything else AnlageA.
    ''' </summary>
    Private _ArbeitshilfenArt As Art
    Private _AHStatus As DateiStatus = DateiStatus.geschlossen
    ''' <summary>
    ''' ID of this document's Arbeitshilfen row. It stays 0 until an insert reads the new identity,
    ''' and the update, archive and edit-copy steps use it as their key, so before any insert they
    ''' address ID 0.
    ''' </summary>
    Private _intArbeitshilfeID As Integer = 0
    ''' <summary>
    ''' ID of the edit copy. It is written into ID_Edit of the original and RefTCMSAHID of board
    ''' rows, and used as the key in Arbeitshilfen_IxleRen.
    ''' </summary>
    Private _intArbeitshilfeTCMSID As Integer = 0
    Private _Index As String = ""
    ''' <summary>
    ''' Controls whether UpdateDocinDB_Arbeitshilfen and SaveDocinDB_Arbeitshilfen write the board
    ''' tables at all. UpdateDocinDB_ArbeitshilfenEDIT sets it True after its own Arbeitshilfen
    ''' update.
    ''' </summary>
    Private _istFreigegeben As Boolean = False
    ''' <summary>
    ''' When True, SaveDocinDB archives the current row before updating it. SaveDocinDB resets it to
    ''' False on both the archive-first path and the edit-copy path, so the archive-first order runs
    ''' once per release.
    ''' </summary>
    Private _warFreigegeben As Boolean = False
    ''' <summary>
    ''' Matched against RefParentID in TreeViewIxleRen and AnlageA and RefID in AnlageB when a
    ''' released document is saved.
    ''' </summary>
    Private _ParentIDRef As Integer = 0
    Private _ausHistorieLaden As Boolean = False
    ''' <summary>
    ''' True routes SaveDocinDB to the edit-copy path and bypasses the insert and update of the
    ''' Arbeitshilfen row.
    ''' </summary>
    Private _ausTCMSAHLaden As Boolean = False
    ''' <summary>
    ''' Starts equal to _ID. The VALUES inserts write it as ID_Orginal, and the edit copy and the
    ''' archive copy it from the source row.
    ''' </summary>
    Private _ID_Orginal As Integer = 0
    ''' <summary>
    ''' Backs GARRIBEX__SollzeitenEingehalten. No save in this class writes it.
    ''' </summary>
    Private _SollzeitenEingehalten As Boolean = False
    Private _Prozess As String = ""
    ''' <summary>
    ''' Set by LadeDateiInformationen to True when at least one Arbeitshilfen row shares this file
    ''' row's DOCID.
    ''' </summary>
    Private _InBenutzung As Boolean = False
    Private _geöffnetVonBenutzer As Benutzer
    Private _dateLastcheck As DateTime
    ''' <summary>
    ''' 0 when the column is NULL. Together with _DOCID_Parent it is loaded only and not written by
    ''' any save here.
    ''' </summary>
    Private _DOCID As Integer
    Private _DOCID_Parent As Integer


    Public Property Daten As IO.Stream
        Get
            Return _Daten
        End Get
        Set(value As IO.Stream)
            _Daten = value
        End Set
    End Property

    Public Property Lastcheck As DateTime
        Set(value As DateTime)
            _dateLastcheck = value
        End Set
        Get
            Return _dateLastcheck
        End Get
    End Property


    ''' <summary>
    ''' Computed once at construction. Setting it changes only the field and does not update the
    ''' database.
    ''' </summary>
    Public Property InBenutzung As Boolean
        Get
            Return _InBenutzung
        End Get
        Set(value As Boolean)
            _InBenutzung = value
        End Set

    End Property
    ''' <summary>
    ''' The getter removes every dot and the setter adds a leading one. Example: '.docx' reads as
    ''' 'docx', and setting 'docx' stores '.docx'. '.tar.gz' would read as 'targz' and so would not
    ''' round-trip.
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
    ''' Marks the risk as set and turns on the flag for the given level. It never clears the other
    ''' levels, so calling it with gering and then Hoch leaves both _Risiko_gering and _Risiko_hoch
    ''' True.
    ''' </summary>
    Public Sub setzeRisiko(AHRisiko As Risikohoehe)
        _Risikogesetzt = True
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
    ''' The user's Kuerzel becomes both opener and creator, and _ID_Orginal starts as the file row
    ''' key. LadeDateiInformationen runs last, so every field it reads is filled when the
    ''' constructor returns, and the object counts as new until an insert clears _IstNeu.
    ''' </summary>
    Public Sub New(ID As Integer, geöffnetVonBenutzer As Benutzer)
        _ID = ID
        _IstNeu = True
        _geöffnetVon = geöffnetVonBenutzer.Kuerzel
        _ErstelltVon = geöffnetVonBenutzer.Kuerzel
        _geöffnetVonBenutzer = geöffnetVonBenutzer
        _ID_Orginal = ID
        LadeDateiInformationen()


    End Sub
    Public Property ID_Orginal As Integer
        Get
            Return _ID_Orginal
        End Get
        Set(value As Integer)
            _ID_Orginal = value
        End Set
    End Property
    ''' <summary>
    ''' Set before SaveDocinDB so that it creates an edit copy instead of inserting or updating the
    ''' Arbeitshilfen row.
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
    ''' SaveDocinDB reads this to decide whether to archive before updating, and resets it to False
    ''' afterwards.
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
    ''' Read by the update and the first insert to decide whether board rows are linked.
    ''' UpdateDocinDB_ArbeitshilfenEDIT sets it True.
    ''' </summary>
    Public Property istFreigegeben As Boolean
        Get
            Return _istFreigegeben
        End Get
        Set(value As Boolean)
            _istFreigegeben = value
        End Set
    End Property


    ''' <summary>
    ''' The KN flags are only stored for callers. No save in this class writes them.
    ''' </summary>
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

    ''' <summary>
    ''' The saves write the PE flags into the NA, Ja and Nein columns of TreeViewIxleRen.
    ''' </summary>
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

    ''' <summary>
    ''' ZF_J and ZF_N go to the columns of the same name in TreeViewIxleRen.
    ''' </summary>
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
    ''' <summary>
    ''' Backed by _SollzeitenEingehalten rather than a GARRIBEX_ field. No save writes it.
    ''' </summary>
    Public Property GARRIBEX__SollzeitenEingehalten As Boolean
        Get
            Return _SollzeitenEingehalten
        End Get
        Set(value As Boolean)
            _SollzeitenEingehalten = value
        End Set
    End Property
    ''' <summary>
    ''' The AnlageA steps of UpdateDocinDB_Arbeitshilfen and SaveDocinDB_Arbeitshilfen read this
    ''' property, while SaveDocinDBhistory_Arbeitshilfen reads the field. Both give the same value
    ''' because the getter only returns the field.
    ''' </summary>
    Public Property GARRIBEX_details As Boolean
        Get
            Return _GARRIBEX_details
        End Get
        Set(value As Boolean)
            _GARRIBEX_details = value
        End Set
    End Property

    Public Property IstNeu As Boolean
        Get
            Return _IstNeu
        End Get
        Set(value As Boolean)
            _IstNeu = value
        End Set
    End Property
    ''' <summary>
    ''' Loaded from the file row. None of the inserts or updates here include this column.
    ''' </summary>
    Public Property WiederauflageVerpflichtend As Boolean
        Get
            Return _WiederauflageVerpflichtend
        End Get
        Set(value As Boolean)
            _WiederauflageVerpflichtend = value
        End Set

    End Property
    ''' <summary>
    ''' Holds the WiederauflageTage column of the file row. It is not written back by any save.
    ''' </summary>
    Public Property WiederauflageMonate As Integer
        Get
            Return _WiederauflageMonate
        End Get
        Set(value As Integer)
            _WiederauflageMonate = value
        End Set
    End Property
    ''' <summary>
    ''' Written as Kommentar by the three updates and by SaveDocinDB_Arbeitshilfen.
    ''' SaveDocInArbeitsplatz writes an empty comment instead, and the edit copy copies its source's
    ''' comment.
    ''' </summary>
    Public Property Kommentar As String
        Get
            Return _Kommentar
        End Get
        Set(value As String)
            _Kommentar = value
        End Set
    End Property
    ''' <summary>
    ''' Only SaveDocInArbeitsplatz writes it. The edit-copy insert copies Prozess from its source
    ''' row and the other saves leave it untouched.
    ''' </summary>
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

    ''' <summary>
    ''' An empty value is what makes the saves write NULL for Wiederaufnahme am. Setting a name
    ''' without WiederauflageAM writes the default DateTime.
    ''' </summary>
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
    Public Property GeöffnetVon As String

        Get
            Return _geöffnetVon
        End Get
        Set(value As String)
            _geöffnetVon = value
        End Set
    End Property

    ''' <summary>
    ''' Empty means no change recorded. UpdateDocinDB_ArbeitshilfenEDIT then writes the creation
    ''' time and opener instead. SaveDocinDB's edit-copy path and the file-based inserts fill it
    ''' with the opener.
    ''' </summary>
    Public Property LetzteAenderungVON As String
        Get
            Return _LetzteAenderungVON
        End Get
        Set(value As String)
            _LetzteAenderungVON = value
        End Set
    End Property

    Public Property LetzteAenderungAM As DateTime
        Get
            Return _LetzteAenderungAM
        End Get
        Set(value As DateTime)
            _LetzteAenderungAM = value
        End Set
    End Property

    ''' <summary>
    ''' Any non-empty value makes the saves that test it write kontrolleAm as Kontrolle am. Empty
    ''' writes NULL.
    ''' </summary>
    Public Property Kontrollevon As String

        Get
            Return _KontrolleVon
        End Get
        Set(value As String)
            _KontrolleVon = value
        End Set
    End Property
    Public Property WiederauflageAM As DateTime

        Get
            Return _WiederauflageAM
        End Get
        Set(value As DateTime)
            _WiederauflageAM = value
        End Set
    End Property
    Public Property ErstelltAm As DateTime

        Get
            Return _ErstelltAM
        End Get
        Set(value As DateTime)
            _ErstelltAM = value
        End Set
    End Property

    Public Property kontrolleAm As DateTime

        Get
            Return _KontrolleAM
        End Get
        Set(value As DateTime)
            _KontrolleAM = value
        End Set
    End Property
    ''' <summary>
    ''' Path of the local file the saves read through GetFile. Most saves exit silently when the
    ''' file is missing or when its extension is not .doc or .docx.
    ''' </summary>
    Public Property DateiPfad As String

        Get
            Return _DateiPfad
        End Get
        Set(value As String)
            _DateiPfad = value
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

    ''' <summary>
    ''' Copies the loaded stream into a file at myPath, creating or truncating it. CopyTo starts at
    ''' the stream's current position, so after one call the position is at the end and a second
    ''' call on the same object writes an empty file.
    ''' </summary>
    Public Sub speichereArbeitshilfe(myPath As String)
        Dim fs As FileStream
        Dim lngReceivedSize As Long = 0
        fs = New FileStream(myPath, IO.FileMode.Create, IO.FileAccess.Write)
        _Daten.CopyTo(fs)
        fs.Close()

    End Sub

    ''' <summary>
    ''' Reads the file row for _ID, then counts Arbeitshilfen rows sharing its DOCID on the same
    ''' connection. The reader is closed before the count because a connection allows one open
    ''' reader unless multiple active result sets are enabled. If no row matches, fields keep their
    ''' defaults and the count gives 0.
    ''' </summary>
    Private Sub LadeDateiInformationen()
        Dim SqlReader As SqlDataReader
        Dim mySqlString As String
        Dim connectionString As String
        connectionString = My.Settings.IXLEREN_ConnectionString
        mySqlString = " Select [Daten],[Dateiname],[Endung],[Art],[Eingespielt],[VersionUp],[VersionLo],[Kommentar],[WiederauflageTage],[WiederauflageVerpflichtend],[EingespieltVon],[DOCID],[DOCID_Parent] From [dbo].[TreeviewDateien] where ID=@ID"
        Try
            Using myDBConnection4 As New SqlConnection(connectionString)
                Using mySqlCommand6 As New SqlCommand(mySqlString, myDBConnection4)
                    myDBConnection4.Open()
                    mySqlCommand6.Parameters.Clear()
                    mySqlCommand6.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    SqlReader = mySqlCommand6.ExecuteReader()
                    ' ID is used as a key. If several rows matched, the loop would leave the last
                    ' row's values in the fields.
                    If SqlReader.HasRows Then
                        While SqlReader.Read()

                            ' Daten is taken as a stream over the column rather than copied into a
                            ' byte array.
                            _Daten = SqlReader.GetStream(0)
                            _Dateiname = SqlReader.GetString(1)
                            _Endung = SqlReader.GetString(2)
                            ' Example: a stored 0 gives Arbeitshilfe, while 1 or 2 both give
                            ' Regelung. IIf returns Object, which is converted back to the enum on
                            ' assignment.
                            _ArbeitshilfenArt = IIf(SqlReader.GetInt32(3) = 0, Art.Arbeitshilfe, Art.Regelung)

                            _Eingespielt = SqlReader.GetDateTime(4)
                            _VersionUp = SqlReader.GetInt32(5)
                            _VersionLo = SqlReader.GetInt32(6)
                            ' Dateiname, Endung and Kommentar are read without NULL checks. A NULL
                            ' in one of them throws, the catch shows the error, and the fields
                            ' after it keep their previous values.
                            _Kommentar = SqlReader.GetString(7)
                            ' The value of WiederauflageTage is stored as is in
                            ' _WiederauflageMonate, without any conversion between days and
                            ' months.
                            _WiederauflageMonate = SqlReader.GetInt32(8)
                            _WiederauflageVerpflichtend = SqlReader.GetBoolean(9)
                            ' Columns 10 to 12 may be NULL. Their values map to an empty name and
                            ' to DOCID 0 so that later code reads a value instead of DBNull.
                            If SqlReader.IsDBNull(10) Then
                                _EingespieltVon = ""
                            Else
                                _EingespieltVon = SqlReader.GetString(10)
                            End If
                            If SqlReader.IsDBNull(11) Then
                                _DOCID = 0
                            Else
                                _DOCID = SqlReader.GetInt32(11)
                            End If
                            If SqlReader.IsDBNull(12) Then
                                _DOCID_Parent = 0
                            Else
                                _DOCID_Parent = SqlReader.GetInt32(12)
                            End If

                        End While
                    End If
                    SqlReader.Close()
                End Using
                ' The join is on DOCID, so a file row whose DOCID is NULL matches nothing and
                ' gives a count of 0.
                mySqlString = "select count(*) from Arbeitshilfen a, TreeviewDateien b where a.DOCID = b.DOCID and b.ID=@ID"
                Using mySqlCommand6 As New SqlCommand(mySqlString, myDBConnection4)
                    mySqlCommand6.Parameters.Clear()
                    mySqlCommand6.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    ' Any count above 0 marks the file as in use, so two matching rows and one
                    ' give the same result.
                    _InBenutzung = CInt(mySqlCommand6.ExecuteScalar()) > 0
                End Using
                myDBConnection4.Close()
            End Using
        Catch ex As Exception
            MsgBox("Fehler beim Einlesen (Code LDI655). Fehler Beschreibung: " & Err.Description)

        End Try


    End Sub

    ''' <summary>
    ''' Writes the file row's bytes to the user's application data folder under Dateiname plus
    ''' Endung, then points DateiPfad at that file. SequentialAccess streams the row instead of
    ''' buffering it, which requires column 0 to be read before column 1, the order the loop uses.
    ''' </summary>
    Private Sub ladeAusTreviewDateien()

        Dim strTempFolder As String
        strTempFolder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim strTempName As String
        strTempName = String_Random(8, 8, "", "", 2, True)
        Dim CommandText As String
        CommandText = "Select Dateiname + Endung, Daten from [TreeViewDateien] where ID=@ID"
        Dim fs As FileStream
        Dim outFile As BinaryWriter
        Dim chunkSize As Integer = 100
        Dim outByte(chunkSize - 1) As Byte
        Dim startIndex As Long
        Dim dataOffset As Long = 0
        Dim strDateiname As String = ""
        Using SqlConnection1 As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Using cmd As New SqlCommand(CommandText, SqlConnection1)
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                SqlConnection1.Open()
                Try
                    Dim SqlDataReader1 As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SequentialAccess)

                    While SqlDataReader1.Read()
                        strDateiname = SqlDataReader1.GetString(0).ToString
                        _Dateiname = strDateiname
                        fs = New FileStream(strTempFolder & "\" & strDateiname, FileMode.Create, FileAccess.Write)
                        outFile = New BinaryWriter(fs)
                        Using outFile

                        dataOffset = 0
                        ' GetBytes returns how many bytes it copied, and a full chunk of 100 means
                        ' more may follow. Example: a 250-byte blob returns 100, 100 and 50, so
                        ' the loop writes two full chunks and the write after the loop adds the
                        ' last 50.
                        startIndex = SqlDataReader1.GetBytes(1, dataOffset, outByte, 0, chunkSize)
                        Do While startIndex = chunkSize
                            outFile.Write(outByte)
                            outFile.Flush()
                            dataOffset = dataOffset + chunkSize
                            startIndex = SqlDataReader1.GetBytes(1, dataOffset, outByte, 0, chunkSize)
                        Loop

                        ' Writes only the tail. For a blob whose size is a multiple of 100, the
                        ' last GetBytes returns 0 and nothing is added.
                        outFile.Write(outByte, 0, CInt(startIndex))
                        outFile.Flush()
                        outFile.Close()
                        fs.Close()
                        End Using

                    End While
                    ' Assigned after the loop. With no matching row, DateiPfad becomes the folder
                    ' plus a trailing backslash before the empty-name exit.
                    DateiPfad = strTempFolder & "\" & strDateiname
                    If strDateiname.Length = 0 Then Exit Sub

                Catch ex As Exception
                    MsgBox("Fehler (Code LATD712). Fehler Beschreibung" & ex.Message)
                End Try
                SqlConnection1.Close()
            End Using
        End Using


    End Sub
    ''' <summary>
    ''' Unlinks an Arbeitshilfen row from the board and then deletes it. In TreeViewIxleRen,
    ''' AnlageA and AnlageB the linked rows get flags False, dates NULL, names empty, Sichtbar 1 and
    ''' ArbeitshilfeID 0. Each step catches its own error and there is no transaction, so a failed
    ''' step does not stop the later ones.
    ''' </summary>
    Public Shared Sub löscheArbeitshilfe(ID As Integer)
        Dim mySqlString As String
        Using myTCMSDBConnection4 As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            myTCMSDBConnection4.Open()

            ' Rows are matched on the board's own ArbeitshilfeID column, with no join to
            ' Arbeitshilfen, so they are reset whether or not the Arbeitshilfen row still exists.
            mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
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
            Using mySqlCommand41 As New SqlCommand(mySqlString, myTCMSDBConnection4)
                mySqlCommand41.Parameters.Clear()
                mySqlCommand41.Parameters.Add("@NA", SqlDbType.Bit).Value = False
                mySqlCommand41.Parameters.Add("@J", SqlDbType.Bit).Value = False
                mySqlCommand41.Parameters.Add("@N", SqlDbType.Bit).Value = False
                mySqlCommand41.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = False
                mySqlCommand41.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = False
                mySqlCommand41.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                mySqlCommand41.Parameters.Add("@Wiederaufnahmeam", SqlDbType.NVarChar).Value = DBNull.Value
                mySqlCommand41.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand41.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                mySqlCommand41.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand41.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                mySqlCommand41.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                mySqlCommand41.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    mySqlCommand41.ExecuteNonQuery()

                Catch ex4 As Exception
                    MsgBox("Fehler beim Löschen (Code LA765).")
                End Try

            End Using
            ' There is no branch on Art here. All three board tables are reset for the given ID,
            ' so rows of either kind are unlinked wherever they point at it.
            mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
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
            Using mySqlCommand As New SqlCommand(mySqlString, myTCMSDBConnection4)
                mySqlCommand.Parameters.Clear()
                mySqlCommand.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = False
                mySqlCommand.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = False
                mySqlCommand.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = False
                mySqlCommand.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = ""
                mySqlCommand.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = ""

                mySqlCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                mySqlCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                mySqlCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                mySqlCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                mySqlCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                mySqlCommand.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    mySqlCommand.ExecuteNonQuery()

                Catch ex4 As Exception
                    MsgBox("Fehler beim Löschen (Code LA804).")
                End Try
            End Using
            ' Kenntnisnahme is reset to 0 here, and no other method in this class writes that
            ' column.
            mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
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
            Using mySqlCommand42 As New SqlCommand(mySqlString, myTCMSDBConnection4)
                mySqlCommand42.Parameters.Clear()

                mySqlCommand42.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DBNull.Value
                mySqlCommand42.Parameters.Add("@Wiederaufnahmeam", SqlDbType.DateTime).Value = DBNull.Value
                mySqlCommand42.Parameters.Add("@Kontrolleam", SqlDbType.DateTime).Value = DBNull.Value

                mySqlCommand42.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand42.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand42.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                mySqlCommand42.Parameters.Add("@KW", SqlDbType.Bit).Value = 0
                mySqlCommand42.Parameters.Add("@KN", SqlDbType.Bit).Value = 0
                mySqlCommand42.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = 0
                mySqlCommand42.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    mySqlCommand42.ExecuteNonQuery()

                Catch ex4 As Exception
                    MsgBox("Fehler beim Löschen (Code LA839).")
                End Try
            End Using


            ' Removes only the Arbeitshilfen row. Rows in Arbeitshilfen_historie whose
            ' ID_ARBEITSHILFE refers to it, and edit rows in Arbeitshilfen_IxleRen, are not
            ' deleted here.
            mySqlString = "DELETE from Arbeitshilfen where ID=@ID"

            Using mySqlCommand42 As New SqlCommand(mySqlString, myTCMSDBConnection4)
                mySqlCommand42.Parameters.Clear()

                mySqlCommand42.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = ""
                mySqlCommand42.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                Try
                    mySqlCommand42.ExecuteNonQuery()

                Catch ex4 As Exception
                    MsgBox("Fehler beim Löschen (Code LA853).")
                End Try
            End Using

            myTCMSDBConnection4.Close()
        End Using

    End Sub

    Public Sub UpdateDocinTreeView_ohne_Datenfeld()

    End Sub

    ''' <summary>
    ''' Edit copy: clears release, control and resubmission, stamps the change and inserts the copy
    ''' while _IstNeu. Released before: archives the row, clears the same fields and updates it.
    ''' Otherwise a new document is inserted, and an existing one is updated and then archived.
    ''' </summary>
    Public Sub SaveDocinDB()
        If _ausTCMSAHLaden = True Then
            ' Clearing _KontrolleVon and _WiederaufnahmeDurch makes the later writes NULL both the
            ' control date and the resubmission date.
            _warFreigegeben = False
            _KontrolleVon = ""
            _WiederaufnahmeDurch = ""
            _LetzteAenderungAM = DateTime.Now
            _LetzteAenderungVON = _geöffnetVon
            If _IstNeu = True Then
                SaveDocinDBTCMSEdit_Arbeitshilfen()
            Else

            End If

        Else

            If _warFreigegeben Then
                ' Archive first: Arbeitshilfen_historie keeps the released version, and the
                ' following update overwrites the row with the local file and cleared control.
                SaveDocinDBhistory_Arbeitshilfen()
                _warFreigegeben = False
                _KontrolleVon = ""
                _WiederaufnahmeDurch = ""
                ' _istFreigegeben is left unchanged here, so a document still flagged released
                ' also rewrites its board rows through the update.
                UpdateDocinDB_Arbeitshilfen(True)

            Else
                If _IstNeu = True Then
                    SaveDocinDB_Arbeitshilfen()
                Else
                    ' Update first, archive second: the history row receives the state just
                    ' written, not the state from before the save.
                    UpdateDocinDB_Arbeitshilfen(True)
                    SaveDocinDBhistory_Arbeitshilfen()
                End If


            End If

        End If
    End Sub

    ''' <summary>
    ''' Overwrites the Arbeitshilfen row oldAH_ID with the local file and fields, then marks this
    ''' object released and writes the same file into the edit copy through
    ''' UpdateDocinDBTCMSEdit_Arbeitshilfen. The second step runs even when the first update failed,
    ''' because that error is only shown.
    ''' </summary>
    Public Sub UpdateDocinDB_ArbeitshilfenEDIT(oldAH_ID As Integer)
        ' File.Exists returns False for Nothing, so a missing path exits here before Length is
        ' read.
        If System.IO.File.Exists(_DateiPfad) = False OrElse _DateiPfad.Length < 1 Then
            Exit Sub
        End If
        Dim mySqlString As String
        Dim myData() As Byte
        ' GetFile runs before the extension test, so a file with another extension is read and
        ' then dropped by the exit below.
        myData = GetFile(_DateiPfad)
        Dim strEndung As String = System.IO.Path.GetExtension(_DateiPfad)
        Dim strLogNamespace As String = "GARRIBEX"
        Dim strLogLevel As Integer = 2
        ' The comparison is case-insensitive: 'Bericht.DOCX' passes, while 'Bericht.pdf' or a file
        ' with no extension exits without any write.
        If Not strEndung.ToLower = ".doc" And Not strEndung.ToLower = ".docx" Then
            Exit Sub
        End If


        mySqlString = String.Empty
        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            mySqlString = " UPDATE [Arbeitshilfen] SET 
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
                WHERE ID = @ID"

            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.Add("@Daten", SqlDbType.Image, myData.Length).Value = myData
                mySQLCommand.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                mySQLCommand.Parameters.AddWithValue("@Dateiname", _Dateiname)
                ' Index is written as the literal 1.1 by every update and VALUES insert. The
                ' edit-copy insert copies it from its source row.
                mySQLCommand.Parameters.AddWithValue("@Index", "1.1")
                mySQLCommand.Parameters.AddWithValue("@Endung", _Endung)
                mySQLCommand.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                mySQLCommand.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                mySQLCommand.Parameters.AddWithValue("@VersionUp", _VersionUp)
                mySQLCommand.Parameters.AddWithValue("@VersionLo", _VersionLo)
                mySQLCommand.Parameters.AddWithValue("@Kommentar", _Kommentar)


                mySQLCommand.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                ' Erstellt von is rewritten with the current opener on each update, replacing
                ' whoever created the row.
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                ' Falls back to creation time and opener when no change was recorded.
                ' SaveDocinDB's paths fill _LetzteAenderungVON, but a direct call on a fresh
                ' object may not.
                If _LetzteAenderungVON.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", _ErstelltAM)
                    mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)

                Else
                    mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", _LetzteAenderungAM)
                    mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", _LetzteAenderungVON)
                End If


                If _WiederaufnahmeDurch.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)

                If _KontrolleVon.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                ' Each update also unlocks the row and takes it out of the recycle flag: gesperrt
                ' 0, gesperrtVon empty, gesperrtAm NULL and inPapierkorb 0.
                mySQLCommand.Parameters.AddWithValue("@aktiv", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrt", 0)
                mySQLCommand.Parameters.AddWithValue("@gesperrtVon", "")
                mySQLCommand.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@inPapierkorb", 0)
                ' The WHERE uses the caller's oldAH_ID, not _intArbeitshilfeID, so this method can
                ' write a row other than the one this object inserted.
                mySQLCommand.Parameters.AddWithValue("@ID", oldAH_ID)
                mySQLCommand.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Try
                    mySQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code UDIAE1010).")
                End Try
            End Using

        End Using
        ' Set after the update, so the Arbeitshilfen row got the previous release value, while the
        ' edit copy below receives True.
        _istFreigegeben = True
        UpdateDocinDBTCMSEdit_Arbeitshilfen()
    End Sub
    ''' <summary>
    ''' Writes the local file and fields into the Arbeitshilfen row _intArbeitshilfeID. mitDataSave
    ''' decides whether Daten is included. The change stamp is refreshed into the fields first, and
    ''' the board step reuses it, so both tables show the same time.
    ''' </summary>
    Private Sub UpdateDocinDB_Arbeitshilfen(mitDataSave As Boolean)
        If System.IO.File.Exists(_DateiPfad) = False OrElse _DateiPfad.Length < 1 Then
            Exit Sub
        End If
        Dim mySqlString As String
        Dim myData() As Byte
        myData = GetFile(_DateiPfad)
        Dim strEndung As String = System.IO.Path.GetExtension(_DateiPfad)
        Dim strLogNamespace As String = "GARRIBEX"
        Dim strLogLevel As Integer = 2
        If Not strEndung.ToLower = ".doc" And Not strEndung.ToLower = ".docx" Then
            Exit Sub
        End If


        mySqlString = String.Empty
        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            ' With mitDataSave the SET starts with '[Daten]=@Daten,'. Without it, SET is followed
            ' directly by [Anzeigename], which SQL Server accepts without a space, giving
            ' 'SET[Anzeigename]=...'.
            mySqlString = " UPDATE [Arbeitshilfen] SET"
            If mitDataSave Then
                mySqlString = mySqlString & "[Daten]=@Daten,"
            End If
            mySqlString = mySqlString & "[Anzeigename]=@Anzeigename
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
                WHERE ID = @ID"

            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                If mitDataSave Then

                    mySQLCommand.Parameters.Add("@Daten", SqlDbType.Image, myData.Length).Value = myData
                End If
                mySQLCommand.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                mySQLCommand.Parameters.AddWithValue("@Dateiname", _Dateiname)
                mySQLCommand.Parameters.AddWithValue("@Index", "1.1")
                mySQLCommand.Parameters.AddWithValue("@Endung", _Endung)
                mySQLCommand.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                mySQLCommand.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                mySQLCommand.Parameters.AddWithValue("@VersionUp", _VersionUp)
                mySQLCommand.Parameters.AddWithValue("@VersionLo", _VersionLo)
                mySQLCommand.Parameters.AddWithValue("@Kommentar", _Kommentar)


                mySQLCommand.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                ' The fields are stamped before the write, so the board rows below receive the
                ' same instant as Stand am.
                _LetzteAenderungAM = DateTime.Now
                _LetzteAenderungVON = _geöffnetVon
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", _LetzteAenderungAM)
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)

                If _WiederaufnahmeDurch.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)

                ' Control is written as NULL here whatever _KontrolleVon holds. The board rows
                ' below still take _KontrolleVon and _KontrolleAM.
                mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@Kontrollevon", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@aktiv", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrt", 0)
                mySQLCommand.Parameters.AddWithValue("@gesperrtVon", "")
                mySQLCommand.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@inPapierkorb", 0)
                mySQLCommand.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                mySQLCommand.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Try
                    mySQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code UDIAE1114).")
                End Try
            End Using


            ' Only a released document touches the board tables. A work aid goes to
            ' TreeViewIxleRen and AnlageB, a rule to AnlageA.
            If _istFreigegeben Then
                If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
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
                    ' Matches rows whose RefParentID equals _ParentIDRef and writes this
                    ' document's ID into ArbeitshilfeID. RefTCMSAHID is reset to 0, which removes
                    ' any edit-copy link on those rows.
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()
                        mySQLCommand.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                        mySQLCommand.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                        mySQLCommand.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                        mySQLCommand.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                        mySQLCommand.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N

                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If

                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If

                        mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef
                        mySQLCommand.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        Try
                            mySQLCommand.ExecuteNonQuery()

                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code UDIAE1170).")
                        End Try

                    End Using

                    ' AnlageB rows are matched on RefID, while TreeViewIxleRen and AnlageA use
                    ' RefParentID. All three take _ParentIDRef as the value.
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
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
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()


                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        ' Only NW_J counts: True writes 1, and anything else, including NW_N True,
                        ' writes 0.
                        If _GARRIBEX_NW_J = True Then
                            mySQLCommand.Parameters.AddWithValue("@NW", True)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@NW", False)
                        End If

                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If

                        mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef
                        mySQLCommand.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        Try
                            mySQLCommand.ExecuteNonQuery()

                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code UDIAE1224).")
                        End Try

                    End Using
                Else
                    ' For a Regelung the Aufgabenerfüllung flags and the external name and contact
                    ' are written. RefTCMSAHID is reset to 0, as for the work-aid tables.
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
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
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()

                        mySQLCommand.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = GARRIBEX_details
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner

                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = _LetzteAenderungAM
                        mySQLCommand.Parameters.AddWithValue("@RefTCMSAHID", "0")
                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If

                        If _KontrolleVon.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If

                        mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            mySQLCommand.ExecuteNonQuery()
                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code UDIAE1381).")
                        End Try
                    End Using
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Writes the local file into the Arbeitshilfen_IxleRen row _intArbeitshilfeTCMSID and stores
    ''' _ID in RefTCMSAHID. Then it stamps Stand am on the board rows whose RefTCMSAHID equals _ID.
    ''' </summary>
    Private Sub UpdateDocinDBTCMSEdit_Arbeitshilfen()
        ' Same guards as the other file saves: a missing file or an extension other than .doc or
        ' .docx ends the method before any write.
        If System.IO.File.Exists(_DateiPfad) = False OrElse _DateiPfad.Length < 1 Then
            Exit Sub
        End If
        Dim mySqlString As String
        Dim myData() As Byte
        myData = GetFile(_DateiPfad)
        Dim strEndung As String = System.IO.Path.GetExtension(_DateiPfad)
        Dim strLogNamespace As String = "GARRIBEX"
        Dim strLogLevel As Integer = 2
        If Not strEndung.ToLower = ".doc" And Not strEndung.ToLower = ".docx" Then
            Exit Sub
        End If


        mySqlString = String.Empty
        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            mySqlString = " UPDATE [Arbeitshilfen_IxleRen] SET 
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
                WHERE ID = @ID"

            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.Add("@Daten", SqlDbType.Image, myData.Length).Value = myData
                mySQLCommand.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                mySQLCommand.Parameters.AddWithValue("@Dateiname", _Dateiname)
                mySQLCommand.Parameters.AddWithValue("@Index", "1.1")
                mySQLCommand.Parameters.AddWithValue("@Endung", _Endung)
                mySQLCommand.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                mySQLCommand.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                mySQLCommand.Parameters.AddWithValue("@VersionUp", _VersionUp)
                mySQLCommand.Parameters.AddWithValue("@VersionLo", _VersionLo)
                mySQLCommand.Parameters.AddWithValue("@Kommentar", _Kommentar)


                mySQLCommand.Parameters.AddWithValue("@Erstelltam", _ErstelltAM)
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                ' Uses a fresh DateTime.Now here and leaves _LetzteAenderungAM unchanged.
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", DateTime.Now)
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)

                If _WiederaufnahmeDurch.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)


                If _KontrolleVon.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                mySQLCommand.Parameters.AddWithValue("@aktiv", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrt", 0)

                mySQLCommand.Parameters.AddWithValue("@gesperrtVon", "")
                mySQLCommand.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@inPapierkorb", 0)
                ' Keyed on the edit copy's ID. While it is still 0, because no copy was inserted,
                ' the update matches no row and raises no error.
                mySQLCommand.Parameters.AddWithValue("@ID", _intArbeitshilfeTCMSID)
                mySQLCommand.Parameters.AddWithValue("@RefTCMSAHID", _ID)
                mySQLCommand.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                Try
                    mySQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code UDIEA1487).")
                End Try
            End Using


            ' Each statement takes its own DateTime.Now, so the TreeViewIxleRen and AnlageB stamps
            ' can differ slightly.
            If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then
                mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
                                              [Stand am]=@Standam
                                          where [RefTCMSAHID]=@ID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now
                    mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Aktualisieren (Code UDIEA1507).")
                    End Try

                End Using

                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                         where [RefTCMSAHID]=@ID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()


                    mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now
                    mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Aktualisieren (Code UDIEA1525).")
                    End Try
                End Using

            Else
                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                              [Stand am]=@Standam
                                          FROM [dbo].[TreeViewIxleRenAnlageA] where [RefTCMSAHID]=@ID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()

                    mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now


                    mySQLCommand.Parameters.Add("@ID", SqlDbType.Int).Value = _ID

                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Aktualisieren (Code UDIEA1544).")
                    End Try

                End Using

            End If

        End Using

    End Sub
    ''' <summary>
    ''' Creates the edit copy as a new Arbeitshilfen row with INSERT ... SELECT from row
    ''' _intArbeitshilfeID, then links the original and the board rows to it. The copy gets the
    ''' getDate creation time, the opener as creator, no resubmission or control, release 0 and
    ''' ID_Edit 0. Content, names, versions, ParentIDRef, ID_Orginal and Prozess come from the
    ''' source.
    ''' </summary>
    Private Sub SaveDocinDBTCMSEdit_Arbeitshilfen()

        Dim mySqlString As String = String.Empty
        Dim lngLastID As Integer
        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()
            mySqlString = "INSERT INTO [dbo].[Arbeitshilfen]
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
      ,[ID_Edit])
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
  FROM [dbo].[Arbeitshilfen] where ID=@ID
  ); SELECT SCOPE_IDENTITY()"


            Using mySQLCommand As New SqlCommand
                mySQLCommand.Connection = mySQLDBConnection

                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString

                ' With _intArbeitshilfeID still 0 the SELECT finds no row and nothing is inserted.
                ' SCOPE_IDENTITY then returns NULL, CInt throws on DBNull, and the catch exits
                ' before any link is written.
                mySQLCommand.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                Try
                    ' SCOPE_IDENTITY runs in the same batch as the insert, so it returns the
                    ' copy's identity as a numeric value, which CInt narrows to Integer.
                    lngLastID = CInt(mySQLCommand.ExecuteScalar())
                    _intArbeitshilfeTCMSID = lngLastID


                    ' _IstNeu is cleared only on success, so a failed copy keeps the object on the
                    ' insert path of SaveDocinDB.
                    _IstNeu = False
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code SDEA1638).")
                    Exit Sub
                End Try


            End Using

            ' The statements from here on run only when the insert above succeeded.
            mySqlString = "Update Arbeitshilfen set ID_Edit = @1 where ID=@2"
            ' Stores the copy's ID in ID_Edit of the original. The copy itself was inserted with
            ' ID_Edit 0.
            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.AddWithValue("@1", _intArbeitshilfeTCMSID)
                mySQLCommand.Parameters.AddWithValue("@2", _intArbeitshilfeID)
                Try
                    mySQLCommand.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Update (Code SDEA1659).")
                End Try
            End Using
            If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then

                ' For a work aid, TreeViewIxleRen only gets the reference to the copy. AnlageB
                ' below also has its dates and names reset to NULL.
                mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set [RefTCMSAHID]=@RefTCMSAHID
                                          FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@ArbeitshilfeID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    mySQLCommand.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDEA1682).")
                    End Try
                End Using


                ' Rows are matched and rewritten with the same ArbeitshilfeID, so they stay linked
                ' to the original. RefTCMSAHID points them at the copy, and Information_GL still
                ' takes NW_J.
                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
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
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()


                    mySQLCommand.Parameters.AddWithValue("@Standam", DateTime.Now)
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = DBNull.Value
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)

                    mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = DBNull.Value
                    mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    If _GARRIBEX_NW_J = True Then
                        mySQLCommand.Parameters.AddWithValue("@NW", True)
                    Else
                        mySQLCommand.Parameters.AddWithValue("@NW", False)
                    End If


                    mySQLCommand.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDEA1722).")
                    End Try

                End Using


            Else
                ' AnlageA rows also lose their Aufgabenerfüllung answers and names and point at
                ' the copy through RefTCMSAHID. The Kontrolle columns are not in this statement,
                ' so their values stay.
                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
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
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()

                    mySQLCommand.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = False
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = False
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = False
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = DBNull.Value
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = DBNull.Value

                    mySQLCommand.Parameters.AddWithValue("@Standam", DateTime.Now)
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = DBNull.Value
                    mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                    mySQLCommand.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = _intArbeitshilfeTCMSID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDEA1760).")
                    End Try


                End Using

            End If

        End Using
    End Sub
    ''' <summary>
    ''' Archives the Arbeitshilfen row whose ID equals _ID into Arbeitshilfen_historie, then sets
    ''' RefTCMSAHID to 0 on board rows linked to _intArbeitshilfeID. Unlike
    ''' SaveDocinDBhistory_Arbeitshilfen it keys the archive on _ID and leaves the checklist, date
    ''' and control columns as they are.
    ''' </summary>
    Public Sub SaveDocinDBhistory_Arbeitshilfen_GARRIBEXEdit()
        Dim mySqlString As String = String.Empty
        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            ' INSERT ... SELECT copies each listed column in the same order, and the source ID
            ' becomes ID_ARBEITSHILFE. When no row matches, nothing is archived and no error is
            ' raised.
            mySqlString = "INSERT INTO [dbo].[Arbeitshilfen_historie]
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
           ,[ID_Orginal])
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
  FROM [dbo].[Arbeitshilfen] where [ID]=@ID
  )"

            Using mySQLCommand As New SqlCommand
                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.AddWithValue("@ID", _ID)
                Try

                    mySQLCommand.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code SDHA1843).")
                End Try
            End Using

            If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then


                ' The resets below run whether or not the archive step succeeded, because its
                ' error is only shown.
                mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
                                                [RefTCMSAHID] = 0
                                              FROM [dbo].[TreeViewIxleRen] where [ArbeitshilfeID]=@RefID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDHA11866).")
                    End Try
                End Using


                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                                [RefTCMSAHID] = 0
                                              where [ArbeitshilfeID]=@RefID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDHA11883)")
                    End Try
                End Using


            Else
                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
                                                [RefTCMSAHID] = 0
                                              FROM [dbo].[TreeViewIxleRenAnlageA] where [ArbeitshilfeID]=@RefID"
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Löschen (Code SDHA11900).")
                    End Try
                End Using
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Archives the Arbeitshilfen row _intArbeitshilfeID into Arbeitshilfen_historie, where its ID
    ''' becomes ID_ARBEITSHILFE. It then deletes the edit rows of _ID from Arbeitshilfen_IxleRen
    ''' and rewrites the board rows with the checklist values, control cleared.
    ''' </summary>
    Private Sub SaveDocinDBhistory_Arbeitshilfen()

        Dim mySqlString As String = String.Empty

        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            ' Same column mapping as the archive in SaveDocinDBhistory_Arbeitshilfen_GARRIBEXEdit,
            ' but the source row is _intArbeitshilfeID. Before any insert that is 0, which
            ' archives nothing.
            mySqlString = "INSERT INTO [dbo].[Arbeitshilfen_historie]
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
           ,[ID_Orginal])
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
  FROM [dbo].[Arbeitshilfen] where ID=@ID
  )"

            Using mySQLCommand As New SqlCommand
                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.AddWithValue("@ID", _intArbeitshilfeID)
                Try

                    mySQLCommand.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code SDHA1985).")
                End Try
            End Using

            ' Removes every Arbeitshilfen_IxleRen row whose ID_ARBEITSHILFE is the file row key
            ' _ID, however many there are, even if the archive above failed.
            mySqlString = "DELETE FROM [dbo].[Arbeitshilfen_IxleRen] where [ID_ARBEITSHILFE]=@ID"
            Using mySQLCommand As New SqlCommand
                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.AddWithValue("@ID", _ID)
                Try
                    mySQLCommand.ExecuteNonQuery()
                Catch ex4 As Exception
                    MsgBox("Fehler beim Löschen (Code SDHA2001).")
                End Try
            End Using

            If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then
                mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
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
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)

                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                    mySQLCommand.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                    mySQLCommand.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                    mySQLCommand.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                    mySQLCommand.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N

                    ' TreeViewIxleRen gets the current time. AnlageB and AnlageA below take
                    ' _LetzteAenderungAM, which in the archive-first path of SaveDocinDB still
                    ' holds the value from before this save.
                    mySQLCommand.Parameters.AddWithValue("@Standam", Now)
                    mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    ' TreeViewIxleRen rows are matched and relinked with _ID. AnlageB and
                    ' AnlageA below are matched on _intArbeitshilfeID and then relinked to _ID.
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _ID
                    mySQLCommand.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = 0
                    If _WiederaufnahmeDurch.Length = 0 Then
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If

                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                    ' Clears the field on the object too, so later saves from the same object also
                    ' write no control for the work-aid and Regelung rows that test it.
                    _KontrolleVon = ""
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                    mySQLCommand.Parameters.AddWithValue("@Kontrolledurch", DBNull.Value)
                    Try
                        mySQLCommand.ExecuteNonQuery()

                    Catch ex4 As Exception
                        MsgBox("Fehler beim Update (Code SDHA2053).")
                    End Try

                End Using

                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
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
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()


                    mySQLCommand.Parameters.AddWithValue("@Standam", _LetzteAenderungAM)
                    mySQLCommand.Parameters.Add("@NW", SqlDbType.Bit).Value = GARRIBEX_NW_J
                    mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    ' The match is on _intArbeitshilfeID and the rows are rewritten with
                    ' ArbeitshilfeID _ID, so afterwards they are found by _ID, not by the
                    ' Arbeitshilfen row ID.
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    mySQLCommand.Parameters.Add("@RefTCMSAHID", SqlDbType.Int).Value = 0
                    If _WiederaufnahmeDurch.Length = 0 Then
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If

                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)
                    _KontrolleVon = ""
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                    ' Control is written as NULL in AnlageB as in TreeViewIxleRen, so both
                    ' work-aid tables lose their control data together.
                    mySQLCommand.Parameters.AddWithValue("@Kontrolledurch", DBNull.Value)
                    Try
                        mySQLCommand.ExecuteNonQuery()

                    Catch ex4 As Exception
                        MsgBox("Fehler beim Aktualisieren (Code SDHA2094).")
                    End Try

                End Using

            Else
                ' This statement has no Kontrolle or RefTCMSAHID columns, so for a Regelung those
                ' values stay on the AnlageA rows while the answers and dates are rewritten.
                mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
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
                Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                    mySQLCommand.Parameters.Clear()
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = _GARRIBEX_details
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                    mySQLCommand.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner
                    mySQLCommand.Parameters.AddWithValue("@Standam", _LetzteAenderungAM)
                    mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                    mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _ID
                    mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _intArbeitshilfeID
                    If _WiederaufnahmeDurch.Length = 0 Then
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                    Else
                        mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                    End If
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmedurch", _WiederaufnahmeDurch)
                    Try
                        mySQLCommand.ExecuteNonQuery()
                    Catch ex4 As Exception
                        MsgBox("Fehler beim Aktualisieren (Code SDHA2136).")
                    End Try


                End Using

            End If

        End Using
    End Sub
    Private Function getSortierString(SortierAusdruck As String) As String
        Dim SortierAusdruckTMP As String
        Dim SortierString As String = ""
        Dim SortierTMP As Integer = 0
        Dim SortierTMP2 As String = ""
        Try
            Dim arrSortAusdruck() As String = SortierAusdruck.Split(".")
            For Count As Integer = 0 To arrSortAusdruck.Count - 1
                If IsNumeric(arrSortAusdruck(Count)) Then
                    ' A part too large for Int32, such as '99999999999', still passes IsNumeric
                    ' but throws here. The catch then shows a message and the method returns an
                    ' empty string.
                    SortierTMP = Convert.ToInt32(arrSortAusdruck(Count))
                    SortierString = SortierTMP.ToString("000")

                    ' The value is formatted, parsed back and formatted again, which gives the
                    ' same text as SortierString. A part above 999 keeps all its digits, so 1234
                    ' stays '1234' and breaks the fixed width.
                    SortierTMP2 = SortierTMP2 & CInt(SortierString).ToString("000") & "."
                End If
            Next
            SortierAusdruckTMP = SortierTMP2 & ("000")
        Catch ex As Exception
            MsgBox("Fehler (Code AH2187). Fehler Beschreibung: " & ex.Message)
            SortierAusdruckTMP = ""
        End Try
        Return SortierAusdruckTMP

    End Function

    ''' <summary>
    ''' Inserts the local file as a new, unreleased Arbeitshilfen row with empty comment, no change,
    ''' resubmission or control data, ID_Edit 0 and a Sortierung key from
    ''' getSortierString(_Anzeigename). Its identity goes into _intArbeitshilfeID. Unlike
    ''' SaveDocinDB_Arbeitshilfen it never touches the board tables.
    ''' </summary>
    Public Sub SaveDocInArbeitsplatz()

        If System.IO.File.Exists(_DateiPfad) = False OrElse _DateiPfad.Length < 1 Then
            Exit Sub
        End If
        ' The object's change stamp is set before the extension check and even though this insert
        ' writes NULL for both change columns.
        _LetzteAenderungVON = _geöffnetVon
        _LetzteAenderungAM = Now
        Dim mySqlString As String
        Dim myData() As Byte
        myData = GetFile(_DateiPfad)
        Dim strEndung As String = System.IO.Path.GetExtension(_DateiPfad)
        Dim strLogNamespace As String = "GARRIBEX"
        Dim strLogLevel As Integer = 2
        If Not strEndung.ToLower = ".doc" And Not strEndung.ToLower = ".docx" Then
            Exit Sub
        End If


        mySqlString = String.Empty

        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            mySqlString = " insert into [Arbeitshilfen](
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
[Sortierung]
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
@Sortierung
)"

            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                mySQLCommand.Parameters.Add("@Daten", SqlDbType.Image, myData.Length).Value = myData

                mySQLCommand.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                mySQLCommand.Parameters.AddWithValue("@Dateiname", _Dateiname)
                mySQLCommand.Parameters.AddWithValue("@Index", "1.1")
                mySQLCommand.Parameters.AddWithValue("@Endung", _Endung)
                mySQLCommand.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                mySQLCommand.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                mySQLCommand.Parameters.AddWithValue("@VersionUp", _VersionUp)
                mySQLCommand.Parameters.AddWithValue("@VersionLo", _VersionLo)
                mySQLCommand.Parameters.AddWithValue("@Kommentar", "")


                mySQLCommand.Parameters.AddWithValue("@Erstelltam", DateTime.Now)
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", DBNull.Value)

                mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@Kontrollevon", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@aktiv", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrt", 0)
                mySQLCommand.Parameters.AddWithValue("@gesperrtVon", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@inPapierkorb", 0)
                mySQLCommand.Parameters.AddWithValue("@istFreigegeben", False)

                mySQLCommand.Parameters.AddWithValue("@ParentIDRef", _Treeview_ParentID)
                mySQLCommand.Parameters.AddWithValue("@ID_Orginal", _ID_Orginal)
                mySQLCommand.Parameters.AddWithValue("@istFertigBearbeitet", 0)
                mySQLCommand.Parameters.AddWithValue("@Prozess", _Prozess)
                mySQLCommand.Parameters.AddWithValue("@ID_Edit", 0)
                ' The key comes from the display name. Example: an Anzeigename of '4.2 Kasse'
                ' stores '004.000' because only the numeric part '4' is kept.
                mySQLCommand.Parameters.AddWithValue("@Sortierung", getSortierString(_Anzeigename))

                Try
                    mySQLCommand.ExecuteNonQuery()

                    ' Reuses the same command and connection right after the insert. @@IDENTITY is
                    ' the last identity generated on this connection in any scope, including one
                    ' created by a trigger.
                    mySQLCommand.CommandText = "Select @@IDENTITY"
                    _intArbeitshilfeID = CInt(mySQLCommand.ExecuteScalar())
                    _IstNeu = False
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code SDIA2376).")
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Inserts this document as a new Arbeitshilfen row and, if it is released, links the board
    ''' rows whose RefParentID or RefID equals _ParentIDRef to it. With DateiPfad Nothing it writes
    ''' the in-memory _Daten stream and checks _Endung. Otherwise it reads the file and checks the
    ''' path's extension.
    ''' </summary>
    Private Sub SaveDocinDB_Arbeitshilfen()
        Dim strEndung As String = _Endung
        Dim myData() As Byte
        ' Nothing skips the file checks: the extension test then uses _Endung as loaded, so
        ' '.docx' passes. The object's change stamp is only set in the file branch.
        If _DateiPfad Is Nothing Then
        Else
            ' Or evaluates both sides, unlike OrElse, so Length is read even when the file is
            ' missing. The If above has already excluded Nothing.
            If System.IO.File.Exists(_DateiPfad) = False Or _DateiPfad.Length < 1 Then
                'Die Datei, die gespeichert werden soll existiert nicht. Somit wird diese auch nicht gespeichert.
                Exit Sub
            End If
            _LetzteAenderungVON = _geöffnetVon
            _LetzteAenderungAM = Now
            myData = GetFile(_DateiPfad)
            strEndung = System.IO.Path.GetExtension(_DateiPfad)
        End If

        Dim mySqlString As String
        Dim strLogNamespace As String = "GARRIBEX"
        Dim strLogLevel As Integer = 2
        If Not strEndung.ToLower = ".doc" And Not strEndung.ToLower = ".docx" Then
            Exit Sub
        End If


        mySqlString = String.Empty

        Using mySQLDBConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            mySQLDBConnection.Open()

            mySqlString = " insert into [Arbeitshilfen](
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
[ID_Orginal]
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
@ID_Orginal
)"

            Using mySQLCommand As New SqlCommand

                mySQLCommand.Connection = mySQLDBConnection
                mySQLCommand.CommandType = CommandType.Text
                mySQLCommand.CommandText = mySqlString
                If _DateiPfad Is Nothing = True Then
                    mySQLCommand.Parameters.AddWithValue("@Daten", _Daten)
                Else
                    mySQLCommand.Parameters.Add("@Daten", SqlDbType.Image, myData.Length).Value = myData
                End If


                mySQLCommand.Parameters.AddWithValue("@Anzeigename", _Anzeigename)
                mySQLCommand.Parameters.AddWithValue("@Dateiname", _Dateiname)
                mySQLCommand.Parameters.AddWithValue("@Index", "1.1")
                mySQLCommand.Parameters.AddWithValue("@Endung", _Endung)
                mySQLCommand.Parameters.AddWithValue("@art", CInt(_ArbeitshilfenArt))
                mySQLCommand.Parameters.AddWithValue("@Eingespielt", _Eingespielt)
                mySQLCommand.Parameters.AddWithValue("@VersionUp", _VersionUp)
                mySQLCommand.Parameters.AddWithValue("@VersionLo", _VersionLo)
                mySQLCommand.Parameters.AddWithValue("@Kommentar", _Kommentar)


                ' Erstellt am and letzteAenderung am come from separate DateTime.Now calls, so
                ' they can differ by a few ticks.
                mySQLCommand.Parameters.AddWithValue("@Erstelltam", DateTime.Now)
                mySQLCommand.Parameters.AddWithValue("@Erstelltvon", _geöffnetVon)

                mySQLCommand.Parameters.AddWithValue("@letzteAenderungam", DateTime.Now)
                mySQLCommand.Parameters.AddWithValue("@letzteAenderungvon", _geöffnetVon)

                If _WiederaufnahmeDurch.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmevon", _WiederaufnahmeDurch)

                If _KontrolleVon.Length = 0 Then
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                Else
                    mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                End If
                mySQLCommand.Parameters.AddWithValue("@Kontrollevon", _KontrolleVon)
                mySQLCommand.Parameters.AddWithValue("@aktiv", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@gesperrt", 0)
                mySQLCommand.Parameters.AddWithValue("@gesperrtVon", "")
                mySQLCommand.Parameters.AddWithValue("@gesperrtAm", DBNull.Value)
                mySQLCommand.Parameters.AddWithValue("@inPapierkorb", 0)
                mySQLCommand.Parameters.AddWithValue("@istFreigegeben", _istFreigegeben)
                mySQLCommand.Parameters.AddWithValue("@ParentIDRef", _Treeview_ParentID)
                mySQLCommand.Parameters.AddWithValue("@ID_Orginal", _ID_Orginal)

                Try
                    mySQLCommand.ExecuteNonQuery()

                    ' Same identity read as in SaveDocInArbeitsplatz. The ID obtained here is what
                    ' the board rows below receive as ArbeitshilfeID.
                    mySQLCommand.CommandText = "Select @@IDENTITY"
                    _intArbeitshilfeID = CInt(mySQLCommand.ExecuteScalar())
                    _IstNeu = False
                Catch ex As Exception
                    MsgBox("Fehler beim Speichern (Code SDIA2562).")
                    Exit Sub
                End Try
            End Using


            ' The board update runs only after a successful insert.
            If _istFreigegeben Then
                If _ArbeitshilfenArt = Arbeitshilfe_Handbuch.Art.Arbeitshilfe Then

                    ' Matched by RefParentID as in the update path, but RefTCMSAHID is not part of
                    ' this statement, so an existing edit-copy link on these rows stays.
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRen] Set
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
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()
                        mySQLCommand.Parameters.Add("@NA", SqlDbType.Bit).Value = _GARRIBEX_PE_NA
                        mySQLCommand.Parameters.Add("@J", SqlDbType.Bit).Value = _GARRIBEX_PE_J
                        mySQLCommand.Parameters.Add("@N", SqlDbType.Bit).Value = _GARRIBEX_PE_N
                        mySQLCommand.Parameters.Add("@ZF_J", SqlDbType.Bit).Value = _GARRIBEX_ZF_J
                        mySQLCommand.Parameters.Add("@ZF_N", SqlDbType.Bit).Value = _GARRIBEX_ZF_N
                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now
                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If
                        mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon

                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef

                        Try
                            mySQLCommand.ExecuteNonQuery()
                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code SDIA2617).")
                        End Try

                    End Using


                    ' AnlageB is matched on RefID, the same column the update path uses, and
                    ' receives the new ArbeitshilfeID together with Information_GL from NW_J.
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageB] Set
                                              [Stand am]=@Standam
                                              ,[Wiederaufnahme am]=@Wiederaufnahmeam
                                              ,[Wiederaufnahme durch]=@Wiederaufnahmedurch
                                              ,[Kontrolle am]=@Kontrolleam
	                                          ,[Kontrolle durch]=@Kontrolledurch
	                                          ,[Information_GL]=@NW
                                              ,[Sichtbar]=@Sichtbar
                                              ,[ArbeitshilfeID]=@ArbeitshilfeID
                                          where [RefID]=@RefID"
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()


                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now
                        If _GARRIBEX_NW_J = True Then
                            mySQLCommand.Parameters.AddWithValue("@NW", True)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@NW", False)
                        End If
                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        If _KontrolleVon.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Kontrolleam", _KontrolleAM)
                        End If
                        mySQLCommand.Parameters.Add("@Kontrolledurch", SqlDbType.NVarChar).Value = _KontrolleVon
                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            mySQLCommand.ExecuteNonQuery()

                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code SDIA2667).")
                        End Try

                    End Using
                Else
                    ' This statement has no Kontrolle columns, so a new Regelung leaves AnlageA
                    ' control values as they were, while the work-aid tables above take
                    ' _KontrolleVon and _KontrolleAM.
                    mySqlString = " UPDATE [dbo].[TreeViewIxleRenAnlageA] Set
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
                    Using mySQLCommand As New SqlCommand(mySqlString, mySQLDBConnection)
                        mySQLCommand.Parameters.Clear()
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungIntern", SqlDbType.Bit).Value = _GARRIBEX_intern
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExtern", SqlDbType.Bit).Value = _GARRIBEX_extern
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungDetails", SqlDbType.Bit).Value = GARRIBEX_details
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExternName", SqlDbType.NVarChar).Value = _ExternName
                        mySQLCommand.Parameters.Add("@AufgabenerfüllungExternAnsprechpartner", SqlDbType.NVarChar).Value = _ExternAnsprechpartner
                        mySQLCommand.Parameters.Add("@Standam", SqlDbType.DateTime).Value = DateTime.Now
                        If _WiederaufnahmeDurch.Length = 0 Then
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", DBNull.Value)
                        Else
                            mySQLCommand.Parameters.AddWithValue("@Wiederaufnahmeam", _WiederauflageAM)
                        End If
                        mySQLCommand.Parameters.Add("@Wiederaufnahmedurch", SqlDbType.NVarChar).Value = _WiederaufnahmeDurch
                        mySQLCommand.Parameters.Add("@Sichtbar", SqlDbType.Bit).Value = 1
                        mySQLCommand.Parameters.Add("@ArbeitshilfeID", SqlDbType.Int).Value = _intArbeitshilfeID
                        mySQLCommand.Parameters.Add("@RefID", SqlDbType.Int).Value = _ParentIDRef
                        Try
                            mySQLCommand.ExecuteNonQuery()
                        Catch ex4 As Exception
                            MsgBox("Fehler beim Aktualisieren (Code SDIA2707).")
                        End Try
                    End Using
                End If
            End If
        End Using
    End Sub
End Class
