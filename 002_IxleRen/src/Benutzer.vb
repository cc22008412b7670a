Imports System.Data.SqlClient

''' <summary>
''' Holds one logged-in user's identity, cached permission flags and session key, and wraps the SQL
''' Server table Session that tracks who is logged in. ladeBenutzer fills the instance; the other
''' instance methods then use BenutzerID and SessionID.
''' </summary>
Public Class Benutzer
    Private _boolIstAdministrator As Boolean
    Private _intBenutzerID As Integer
    Private _boolIstAngemeldet As Boolean
    Private _strVorname As String
    Private _strNachname As String
    Private _kuerzel As String
    Private _dateLastlogin As Date
    Private _boolAlleMandanten As Boolean
    Private _strClientCode As String
    Private _strEMail As String
    Private _strKommentar As String
    Private _datePassGeandertAm As Date
    ''' <summary>
    ''' This is the login flag behind the istAngemeldet property. ladeBenutzer sets it to True once
    ''' a matching Benutzer row was read; the instance abmelden does not reset it.
    ''' </summary>
    Private _istAngemeldet As Boolean = False
    ''' <summary>
    ''' The permission flags from here to _WiederaufnahmeAendern stay False until lade_Rechte fills
    ''' them, and hatBerechtigung reads them back.
    ''' </summary>
    Private _Benutzerverwalten As Boolean
    Private _GARRIBEXInhaltverwalten As Boolean
    Private _IxleRenbearbeiten As Boolean
    Private _Rollenverwalten As Boolean
    Private _Arbeitshilfebearbeiten As Boolean
    Private _ArbeitshilfeZuordnen As Boolean
    Private _Serverkonfigurieren As Boolean
    Private _DashboardAnsicht As Boolean
    ''' <summary>
    ''' Set by lade_Rechte from whether any UserBearbeiter or UserKontrolle row exists for the user,
    ''' not from the permission query.
    ''' </summary>
    Private _hatDokumenteZumBearbeiten As Boolean
    Private _hatDokumenteZumKontrollieren As Boolean
    ''' <summary>
    ''' Built in ladeBenutzer from two random numbers. Together with the user id it is the key of
    ''' this login's row in Session, so checkBenutzer, abmelden and UpdateLastCheck all need it
    ''' unchanged.
    ''' </summary>
    Private _SessionID As String
    ''' <summary>
    ''' Local machine time of the last Session insert or refresh, whereas the Session table itself
    ''' stores server time via getdate().
    ''' </summary>
    Private _dateLastcheck As Date
    Private _IxleRenVerwalten As Boolean
    Private _ArbeitshilfebearbeitenUebersicht As Boolean
    ''' <summary>
    ''' This field backs both hatWiederaufnahmeAendern and
    ''' hatBerechtigung(brkWiederaufnahmeAendern), so a value written through the property also
    ''' changes the permission check.
    ''' </summary>
    Private _WiederaufnahmeAendern As Boolean

    ''' <summary>
    ''' Comma-separated list that lade_Profilnamen appends to, so it must start as a string and not
    ''' Nothing.
    ''' </summary>
    Private _Profilnamen As String

    ''' <summary>
    ''' Only these fields get explicit values. _Profilnamen must be "" because lade_Profilnamen
    ''' reads its Length, which would fail on Nothing.
    ''' </summary>
    Public Sub New()
        _intBenutzerID = 0
        _boolIstAdministrator = False
        _boolIstAngemeldet = False
        _strVorname = ""
        _strNachname = ""
        _Profilnamen = ""
    End Sub
    ''' <summary>
    ''' Returns True if the user has any Session row, whatever its session id. It counts stale rows
    ''' too, so the result depends on whether loescheInaktiveBenutzer has run before it.
    ''' </summary>
    Public Shared Function bereitsAngemeldet(BenutzerID As Integer) As Boolean
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        Dim count As Integer
        strSQL = "select count(ID_Benutzer) from Session where ID_Benutzer=@1"
        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()
            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = BenutzerID
                ' COUNT always returns exactly one integer row, so ExecuteScalar never returns
                ' Nothing here; a user with no sessions gives 0.
                count = CInt(mycommand.ExecuteScalar())
            End Using
            myconnection.Close()
        End Using
        Return count > 0
    End Function
    ''' <summary>
    ''' Removes every session whose checkdate lies more than 15 minute boundaries behind server
    ''' time. DATEDIFF counts boundaries crossed, so checkdate 10:00:59 and now 10:16:00 gives 16,
    ''' and the row is deleted after only about 15 minutes. UpdateLastCheck is what keeps a row
    ''' alive.
    ''' </summary>
    Public Shared Sub loescheInaktiveBenutzer()
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        strSQL = "delete  from Session where DATEDIFF( MINUTE ,  checkdate,GETDATE()) > 15"
        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()
            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.ExecuteNonQuery()
            End Using
            myconnection.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Deletes all sessions of the user regardless of session id, unlike abmelden, which removes
    ''' only one user/session pair.
    ''' </summary>
    Public Shared Sub checkBenutzer_Login_delete(BenutzerID As Integer)

        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        strSQL = "delete from Session where ID_Benutzer = @1"

        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()
            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = BenutzerID
                mycommand.ExecuteNonQuery()
            End Using
            myconnection.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Tells whether this instance's user/session pair still exists in Session. It turns False once
    ''' loescheInaktiveBenutzer, checkBenutzer_Login_delete or an abmelden call has removed the row.
    ''' BenutzerID and SessionID must already be set, normally by ladeBenutzer.
    ''' </summary>
    Function checkBenutzer() As Boolean
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        Dim count As Integer
        strSQL = "select count(id_Benutzer) from Session where id_Benutzer=@1 and id_Session=@2 "
        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()
            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = _intBenutzerID
                mycommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = _SessionID
                count = CInt(mycommand.ExecuteScalar())
            End Using
            myconnection.Close()
        End Using
        Return count > 0
    End Function
    ''' <summary>
    ''' Shared variant for callers holding only the ids: it deletes just the given pair, so other
    ''' sessions of the same user survive.
    ''' </summary>
    Public Shared Sub abmelden(meineID As Integer, meineSessionID As String)

        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        strSQL = "delete from Session where id_Benutzer=@1 and id_Session=@2 "

        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()

            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = meineID
                mycommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = meineSessionID
                mycommand.ExecuteNonQuery()
            End Using
            myconnection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Instance variant using this object's ids. It leaves _istAngemeldet and the loaded permission
    ''' flags unchanged.
    ''' </summary>
    Public Sub abmelden()
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String
        strSQL = "delete from Session where id_Benutzer=@1 and id_Session=@2 "

        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()

            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = _intBenutzerID
                mycommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = _SessionID
                mycommand.ExecuteNonQuery()
            End Using
            myconnection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Hands an open reader over profile names and ids, sorted by name, back through ByRef. The
    ''' connection is not in a Using block because it must outlive this method:
    ''' CommandBehavior.CloseConnection closes it when the caller closes the reader, so the caller
    ''' owns that cleanup.
    ''' </summary>
    Public Shared Sub ladeBenutzerNamen(ByRef mydr As SqlClient.SqlDataReader)
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim dt As New DataTable
        Dim myConnection As New SqlConnection(CRMCONNSTRING)
        Using mycommand As New SqlCommand("Select name, profil_id from UserProfile order by name", myConnection)
            myConnection.Open()
            mydr = mycommand.ExecuteReader(CommandBehavior.CloseConnection)
        End Using
    End Sub
    ''' <summary>
    ''' Holds client time set by ladeBenutzer and UpdateLastCheck; it is not read back from the
    ''' database.
    ''' </summary>
    Public Property LastCheck() As Date
        Get
            Return _dateLastcheck
        End Get
        Set(ByVal value As Date)
            _dateLastcheck = value
        End Set
    End Property

    Public Property hatDokumenteZumKontrollieren() As Boolean
        Get
            Return _hatDokumenteZumKontrollieren
        End Get
        Set(ByVal value As Boolean)
            _hatDokumenteZumKontrollieren = value
        End Set
    End Property
    ''' <summary>
    ''' Shares _WiederaufnahmeAendern with the permission check, so this is not a separate setting.
    ''' </summary>
    Public Property hatWiederaufnahmeAendern() As Boolean
        Get
            Return _WiederaufnahmeAendern
        End Get
        Set(ByVal value As Boolean)
            _WiederaufnahmeAendern = value
        End Set
    End Property
    Public Property hatDokumenteZumBearbeiten() As Boolean
        Get
            Return _hatDokumenteZumBearbeiten
        End Get
        Set(ByVal value As Boolean)
            _hatDokumenteZumBearbeiten = value
        End Set
    End Property

    Public Property SessionID() As String
        Get
            Return _SessionID
        End Get
        Set(ByVal value As String)
            _SessionID = value
        End Set
    End Property
    Public Property ProfilName() As String
        Get
            Return _Profilnamen
        End Get
        Set(ByVal value As String)
            _Profilnamen = value
        End Set
    End Property
    Public Property istAngemeldet() As Boolean
        Get
            Return _istAngemeldet
        End Get
        Set(ByVal value As Boolean)
            _istAngemeldet = value
        End Set
    End Property
    ''' <summary>
    ''' Changing the id does not reload rights or profile names; those stay as lade_Rechte and
    ''' lade_Profilnamen left them.
    ''' </summary>
    Public Property BenutzerID() As Integer
        Get
            Return _intBenutzerID
        End Get
        Set(ByVal value As Integer)
            _intBenutzerID = value
        End Set
    End Property

    Property Kuerzel() As String
        Get
            Return _kuerzel
        End Get
        Set(ByVal value As String)
            _kuerzel = value
        End Set
    End Property

    ''' <summary>
    ''' Returns only the last name (Nachname); the first name read at login has no property.
    ''' </summary>
    Property BenutzerName() As String
        Get
            Return _strNachname
        End Get
        Set(ByVal value As String)
            _strNachname = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class sets this flag from the database, and hatBerechtigung does not consult
    ''' it.
    ''' </summary>
    Public Property istAdministrator() As Boolean
        Get
            Return _boolIstAdministrator
        End Get
        Set(ByVal value As Boolean)
            _boolIstAdministrator = value
        End Set
    End Property
    ''' <summary>
    ''' Each value from 1 to 11 selects exactly one cached flag in hatBerechtigung.
    ''' brkAbeitshilfeVerwalten reads _Arbeitshilfebearbeiten, and brkArbeitsplatzUebersicht reads
    ''' _ArbeitshilfebearbeitenUebersicht.
    ''' </summary>
    Public Enum enumBerechtigungsOptionen
        brkBenutzerVerwalten = 1
        brkGARRIBEXInhaltVerwalten = 2
        brkIxleRenBearbeiten = 3
        brkRollenVerwalten = 4
        brkAbeitshilfeVerwalten = 5
        brkArbeitshilfeZuordnen = 6
        brkServerKonfigurieren = 7
        brkDashboardAnsicht = 8
        brkIxleRenVerwalten = 9
        brkArbeitsplatzUebersicht = 10
        brkWiederaufnahmeAendern = 11

    End Enum
    ''' <summary>
    ''' Answers from the cached flags without querying the database, so the result reflects the last
    ''' lade_Rechte call. A value outside 1 to 11, for example CType(0, enumBerechtigungsOptionen),
    ''' falls to Case Else and yields False.
    ''' </summary>
    Public Function hatBerechtigung(ByVal myoption As enumBerechtigungsOptionen) As Boolean
        Dim myb As Boolean = False
        Select Case myoption
            Case enumBerechtigungsOptionen.brkBenutzerVerwalten
                myb = _Benutzerverwalten
            Case enumBerechtigungsOptionen.brkGARRIBEXInhaltVerwalten
                myb = _GARRIBEXInhaltverwalten
            Case enumBerechtigungsOptionen.brkIxleRenBearbeiten
                myb = _IxleRenbearbeiten
            Case enumBerechtigungsOptionen.brkRollenVerwalten
                myb = _Rollenverwalten
            Case enumBerechtigungsOptionen.brkAbeitshilfeVerwalten
                myb = _Arbeitshilfebearbeiten
            Case enumBerechtigungsOptionen.brkArbeitshilfeZuordnen
                myb = _ArbeitshilfeZuordnen
            Case enumBerechtigungsOptionen.brkServerKonfigurieren
                myb = _Serverkonfigurieren
            Case enumBerechtigungsOptionen.brkDashboardAnsicht
                myb = _DashboardAnsicht
            Case enumBerechtigungsOptionen.brkIxleRenVerwalten
                myb = _IxleRenVerwalten
            Case enumBerechtigungsOptionen.brkArbeitsplatzUebersicht
                myb = _ArbeitshilfebearbeitenUebersicht
            Case enumBerechtigungsOptionen.brkWiederaufnahmeAendern
                myb = _WiederaufnahmeAendern
            Case Else
                myb = False
        End Select
        Return myb
    End Function
    ''' <summary>
    ''' Collects the names of all profiles the user belongs to through UserProfilMembers. It appends
    ''' to the current _Profilnamen rather than replacing it: profiles "A" and "B" starting from ""
    ''' give "A, B". Any exception only shows a message box, so the list may be partial.
    ''' </summary>
    Private Sub lade_Profilnamen()
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String = "select a.name from Benutzer b, UserProfile a,  UserProfilMembers c where b.Id  =  c.user_id and c.profil_id = a.profil_id and b.id = @ID"
        Dim rights As Integer
        Try

            Using myconnection As New SqlConnection(CRMCONNSTRING)
                myconnection.Open()
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.Add("@ID", SqlDbType.Int).Value = _intBenutzerID
                    Dim myDataReader As SqlDataReader = mycommand.ExecuteReader
                    If myDataReader.HasRows Then
                        While myDataReader.Read()
                            ' The separator goes before every name except the first, so there is
                            ' no leading or trailing comma.
                            If _Profilnamen.Length > 0 Then
                                _Profilnamen = _Profilnamen + ", "
                            End If
                            _Profilnamen += myDataReader.GetString(0)
                        End While
                    End If
                    myDataReader.Close()
                End Using

                myconnection.Close()
            End Using

        Catch ex As Exception
            MsgBox("Fehler beim Auslesen der Benutzerdaten")
        End Try

    End Sub
    ''' <summary>
    ''' Computes each permission as the logical OR over all of the user's profiles. +0 turns the bit
    ''' column into an integer so MAX can aggregate it; if profile X has Rollenverwalten 1 and
    ''' profile Y has 0, MAX is 1, giving 'True'. An aggregate without GROUP BY always returns one
    ''' row, and for a user with no profiles every MAX is NULL, so all flags come back 'False'.
    ''' </summary>
    Private Sub lade_Rechte()
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String = " Select Case WHEN MAX(Benutzerverwalten+0) = 1 THEN 'True' ELSE 'False' END AS Benutzerverwalten,
                                                Case WHEN MAX(GARRIBEXInhaltverwalten+0) = 1 THEN 'True' ELSE 'False' END AS GARRIBEXInhaltverwalten,
                                                Case WHEN MAX(IxleRenbearbeiten+0) = 1 THEN 'True' ELSE 'False' END AS IxleRenbearbeiten,
                                                Case WHEN MAX(Rollenverwalten+0) = 1 THEN 'True' ELSE 'False' END AS Rollenverwalten,
                                                Case WHEN MAX(Arbeitshilfebearbeiten+0) = 1 THEN 'True' ELSE 'False' END AS Arbeitshilfebearbeiten,
                                                Case WHEN MAX(ArbeitshilfeZuordnen+0) = 1 THEN 'True' ELSE 'False' END AS ArbeitshilfeZuordnen,
                                                Case WHEN MAX(Serverkonfigurieren+0) = 1 THEN 'True' ELSE 'False' END AS Serverkonfigurieren,
                                                Case WHEN MAX(DashboardAnsicht+0) = 1 THEN 'True' ELSE 'False' END AS DashboardAnsicht,
                                                Case WHEN MAX(IxleRenverwalten+0) = 1 THEN 'True' ELSE 'False' END AS IxleRenverwalten,
                                                Case WHEN MAX(ArbeitshilfebearbeitenUebersicht+0) = 1 THEN 'True' ELSE 'False' END AS ArbeitshilfebearbeitenUebersicht,
                                                Case WHEN MAX(WiederaufnahmeAendern+0) = 1 THEN 'True' ELSE 'False' END AS WiederaufnahmeAendern
                                                FROM
                                                (
                                                Select a.id,b.Benutzerverwalten,b.GARRIBEXInhaltverwalten,b.IxleRenbearbeiten,b.Rollenverwalten,b.Arbeitshilfebearbeiten,b.ArbeitshilfeZuordnen,b.Serverkonfigurieren,b.DashboardAnsicht,b.IxleRenverwalten,b.ArbeitshilfebearbeitenUebersicht,b.WiederaufnahmeAendern from Benutzer a, UserProfile b, UserProfilMembers c where a.Id = c.user_id And c.profil_id = b.profil_id And Id = @ID
                                                ) d "
        Try

            Using myconnection As New SqlConnection(CRMCONNSTRING)
                myconnection.Open()
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.Add("@ID", SqlDbType.Int).Value = _intBenutzerID
                    Dim myDataReader As SqlDataReader = mycommand.ExecuteReader
                    If myDataReader.HasRows Then
                        While myDataReader.Read()
                            ' CBool turns the 'True'/'False' strings produced by the CASE
                            ' expressions into Boolean values.
                            _Benutzerverwalten = CBool(myDataReader.GetString(0))
                            _GARRIBEXInhaltverwalten = CBool(myDataReader.GetString(1))
                            _IxleRenbearbeiten = CBool(myDataReader.GetString(2))
                            _Rollenverwalten = CBool(myDataReader.GetString(3))
                            _Arbeitshilfebearbeiten = CBool(myDataReader.GetString(4))
                            _ArbeitshilfeZuordnen = CBool(myDataReader.GetString(5))
                            _Serverkonfigurieren = CBool(myDataReader.GetString(6))
                            _DashboardAnsicht = CBool(myDataReader.GetString(7))
                            _IxleRenVerwalten = CBool(myDataReader.GetString(8))
                            _ArbeitshilfebearbeitenUebersicht = CBool(myDataReader.GetString(9))
                            _WiederaufnahmeAendern = CBool(myDataReader.GetString(10))
                        End While

                    End If
                    myDataReader.Close()

                End Using
                ' Reuses the still-open connection. Any matching row counts, so a count of 1 or
                ' 1000 both set the flag.
                strSQL = "select count(Benutzer_ID) from [UserBearbeiter] where Benutzer_ID  = @BENUTZER_ID"
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.Add("@BENUTZER_ID", SqlDbType.Int).Value = _intBenutzerID
                    If Convert.ToInt32(mycommand.ExecuteScalar) > 0 Then
                        _hatDokumenteZumBearbeiten = True

                    Else
                        _hatDokumenteZumBearbeiten = False
                    End If
                End Using

                ' Same pattern as above for the control list. Because both queries sit inside the
                ' outer Try, an error in either leaves the earlier flags as already set.
                strSQL = "select count(Benutzer_ID) from [UserKontrolle] where Benutzer_ID  = @BENUTZER_ID"
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.Add("@BENUTZER_ID", SqlDbType.Int).Value = _intBenutzerID
                    If Convert.ToInt32(mycommand.ExecuteScalar) > 0 Then
                        _hatDokumenteZumKontrollieren = True
                    Else
                        _hatDokumenteZumKontrollieren = False
                    End If
                End Using
                myconnection.Close()
            End Using

        Catch ex As Exception
            MsgBox("Fehler beim Auslesen der Benutzerdaten")
        End Try

    End Sub
    ''' <summary>
    ''' Resets checkdate to server time so that loescheInaktiveBenutzer keeps the row for another 15
    ''' minutes. If the row was already deleted, the UPDATE affects nothing and does not re-create
    ''' it.
    ''' </summary>
    Public Sub UpdateLastCheck()
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String = "Update Session set checkdate=getDate() where id_Benutzer=@1 and id_Session=@2"
        Using myconnection As New SqlConnection(CRMCONNSTRING)
            myconnection.Open()
            Using mycommand As New SqlCommand(strSQL, myconnection)
                mycommand.Parameters.Clear()
                mycommand.Parameters.Add("@1", SqlDbType.Int).Value = _intBenutzerID
                mycommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = _SessionID
                ' This is assigned before the command runs, so LastCheck changes even if
                ' ExecuteNonQuery throws.
                _dateLastcheck = Now
                mycommand.ExecuteNonQuery()
            End Using
            myconnection.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Draws 4 bytes from the cryptographic generator as a UInt32 from 0 to 4294967295. Mod
    ''' 900000000 gives 0 to 899999999, and adding 100000000 gives 100000000 to 999999999, so the
    ''' result always has nine digits and fits in Integer. For example, 950000000 gives 50000000 and
    ''' then 150000000.
    ''' </summary>
    Private Shared Function sichereZufallszahl() As Integer
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return 100000000 + CInt(BitConverter.ToUInt32(bytes, 0) Mod 900000000UI)
    End Function
    ''' <summary>
    ''' Returns "" on success and a user-facing message otherwise. The sequence is: check id and
    ''' password, fill fields and create a session id, stamp lastlogin, insert the Session row, and
    ''' then load rights and profile names once the connection is closed.
    ''' </summary>
    Function ladeBenutzer(ByVal ID As Integer, ByVal Passwort As String) As String
        ' The stored Passwort column is compared against CalculateMD5's output, never against the
        ' plain text.
        Dim mypd5 As String = CalculateMD5(Passwort)
        Dim strMessage As String
        Dim CRMCONNSTRING As String = My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String = "Select [Vorname],[Nachname],[kuerzel],[lastlogin],[Email],[Kommentar],[PassGeandertAm],[alleMandanten],[ClientCode] from Benutzer where ID=@ID and Passwort=@Passwort"
        Try
            Using myconnection As New SqlConnection(CRMCONNSTRING)
                myconnection.Open()
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                    mycommand.Parameters.Add("@Passwort", SqlDbType.NVarChar).Value = mypd5
                    Dim myDataReader As SqlDataReader = mycommand.ExecuteReader
                    ' No row means either the id or the password did not match, and both cases
                    ' return the same message.
                    If myDataReader.HasRows Then
                        While myDataReader.Read()
                            ' Concatenating two nine-digit numbers gives an 18-digit id, for
                            ' example "123456789" & "987654321".
                            _SessionID = sichereZufallszahl().ToString & sichereZufallszahl().ToString
                            _intBenutzerID = ID
                            _strVorname = myDataReader.GetString(0)
                            _strNachname = myDataReader.GetString(1)
                            _kuerzel = myDataReader.GetString(2)
                            ' lastlogin and PassGeandertAm keep their previous values when NULL,
                            ' and ClientCode becomes "". Email and Kommentar are read without a
                            ' NULL check, and the resulting exception reaches the outer Catch,
                            ' which returns the server-connection message.
                            If Not myDataReader.IsDBNull(3) Then _dateLastlogin = myDataReader.GetDateTime(3)
                            _strEMail = myDataReader.GetString(4)
                            _strKommentar = myDataReader.GetString(5)
                            If Not myDataReader.IsDBNull(6) Then _datePassGeandertAm = myDataReader.GetDateTime(6)
                            _boolAlleMandanten = myDataReader.GetBoolean(7)
                            If myDataReader.IsDBNull(8) Then
                                _strClientCode = ""
                            Else
                                _strClientCode = myDataReader.GetString(8)
                            End If

                        End While
                        ' The user counts as logged in here, before the Session row exists.
                        _istAngemeldet = True

                    Else
                        strMessage = "Passwort nicht korrekt!"
                        Return strMessage
                    End If
                    myDataReader.Close()
                End Using
                ' A failure while stamping lastlogin only shows a message box; login continues.
                strSQL = "Update Benutzer set lastlogin=getdate() where ID=@ID"
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    Try
                        mycommand.Parameters.Clear()
                        mycommand.Parameters.Add("@ID", SqlDbType.Int).Value = ID
                        mycommand.ExecuteNonQuery()
                    Catch Exx As Exception
                        MsgBox("Fehler beim Speichern")
                    End Try
                End Using
                ' Both dates use server time, matching loescheInaktiveBenutzer. If the insert
                ' fails, the method still returns "", but checkBenutzer will then report False for
                ' this session.
                strSQL = "Insert into Session ([Id_Benutzer],[ID_Session],[logindate],[checkdate]) Values (@1,@2,getdate(),getdate())"
                Using mycommand As New SqlCommand(strSQL, myconnection)
                    Try
                        mycommand.Parameters.Clear()
                        mycommand.Parameters.Add("@1", SqlDbType.Int).Value = ID
                        mycommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = _SessionID
                        mycommand.ExecuteNonQuery()
                        _dateLastcheck = Now
                    Catch Exx As Exception
                        MsgBox("Fehler beim Speichern")
                    End Try
                End Using
                myconnection.Close()
                ' Overwrites the lastlogin value read from the row with local time.
                _dateLastlogin = Now
            End Using

            ' Each loader opens its own connection. Their errors only show message boxes and do
            ' not change the "" returned below.
            lade_Rechte()
            lade_Profilnamen()
        Catch ex As Exception
            strMessage = "Fehler beim Anmelden. Prüfen Sie die Serververbindung"
            Return strMessage
        End Try
        strMessage = "" 'keine Fehlermeldungen
        Return strMessage
    End Function
    Public Structure typBerechtigung
        Dim Id As Long
        Dim Rolle As String
        Dim Ausfuehren As Boolean
    End Structure

End Class
