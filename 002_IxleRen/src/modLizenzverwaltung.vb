Option Explicit On
Imports System.Data.SqlClient

Module modLizenzverwaltung
    ''' Programm für die Registrierung der Software unter Verwendung 
    ''' zweier Codes für unterschiedliche Kunden.
    ''' Codeteil 1 bestimmt die Anzahl der Anwender, Codeteil 2 gibt die
    ''' Anzahl der möglichen Messstellen an.
    Public Structure Lizenz
        ''' <summary>
        ''' Registration number. It is " " while no valid license exists; versionCheck and the
        ''' failure branch set that value, and versionCheck tests for it.
        ''' </summary>
        Dim regNumber As String
        Dim swVers As String
        Dim licUser As Integer
        Dim licMdt As Integer
        ''' <summary>
        ''' Number of checked-out users. softwareRegistrieren takes it from the third group of a
        ''' four-group activation code, otherwise 0.
        ''' </summary>
        Dim UserAusgecheckt As Integer
        Dim swdate As Date
        ''' <summary>
        ''' Declared as String, but versionCheck fills it from an integer column and
        ''' softwareRegistrieren from the code's second group, so it always holds digits or other
        ''' text converted to a string.
        ''' </summary>
        Dim swModul As String
        Dim Name As String
    End Structure
    ''' <summary>
    ''' Shared license state. versionCheck fills it from LicVersion, softwareRegistrieren overwrites
    ''' parts of it from an activation code, and versionUpdate writes it back together with a fresh
    ''' check hash.
    ''' </summary>
    Public meineLizenz As Lizenz
    ''' <summary>
    ''' Set to True only by a demo code (type "9") and never reset here; it makes the registration
    ''' number start with "QD" instead of "QS".
    ''' </summary>
    Private bDemo As Boolean
    ''' <summary>
    ''' Program number that getRegKey reads or creates. softwareRegistrieren hashes it to validate
    ''' codes, so getRegKey must have run before a code is entered.
    ''' </summary>
    Public reg As String
    Private strConnectionstring As String = My.Settings.IXLEREN_ConnectionString
    Public Function getRegKey() As String
        ' Errors are skipped silently, so a missing row, where ExecuteScalar gives Nothing, lets
        ' execution fall through to the length test with reg still "".
        On Error Resume Next
        reg = ""
        Dim mysqlString As String
        ' auslesen des Programmcodes in der Tabelle LicVersion
        mysqlString = "Select [Lizenz] From LicVersion"

        Using con As New SqlConnection(strConnectionstring)
            con.Open()
            Using com As New SqlCommand(mysqlString, con)
                Dim help As String
                help = com.ExecuteScalar.ToString
                ' Val turns the stored text into a number, and the assignment stores it back into
                ' the string reg.
                reg = Val(IIf(help = "", "", help))
            End Using
        End Using
        ' Anything other than a three-character number counts as missing and is replaced by a
        ' newly generated one, which is inserted as a new row.
        If reg.Length <> 3 Then

            ' The time parts are added as integers before being stored as text, then a random
            ' offset up to 1000 is added and the result is reduced modulo 999.
            reg = Now.Day + Now.Month + Now.Year + Now.Hour + Now.Minute + Now.Second
            reg = reg + (Rnd() * 1000)
            reg = reg Mod 999
            mysqlString = "insert into LicVersion(Lizenz) Values(@1)"
            Using con As New SqlConnection(strConnectionstring)
                con.Open()
                Using com As New SqlCommand(mysqlString, con)
                    com.Parameters.Clear()
                    ' CInt rounds the possibly fractional value before it is stored.
                    com.Parameters.AddWithValue("@1", CInt(reg).ToString)
                    com.ExecuteNonQuery()
                End Using
                con.Close()
            End Using
        End If
        ' The value shown to the user is the six characters from position 10 of the CalculateMD5
        ' result for reg.
        Return Mid(CalculateMD5(Format(reg, "")), 10, 6)

    End Function

    Public Function getServerMAC() As String
        ' The integer -1 is returned as the text "-1", and that text becomes part of the check
        ' hashes in versionCheck and versionUpdate.
        Return -1
    End Function

    Public Function versionCheck(Optional ByVal bserver As Boolean = False) As Boolean
        Dim zeichen As String
        Dim res As Boolean = False
        Dim org As String
        Dim myKontoName As String = My.Settings.IXLEREN_ConnectionString
        Dim mysqlString As String
        ' auslesen des Programmcodes in der Tabelle LicVersion
        mysqlString = "Select [LizenzCheck],[Lizenz],[Version],[AnzUser],[AnzMdt],[Ausgecheckt],[Modul],[Stand],[Lizenznehmer] From LicVersion Where not LizenzCheck is Null"
        Try

            Using con As New SqlConnection(myKontoName)
                con.Open()
                Using comm As New SqlCommand(mysqlString, con)
                    Dim rs As SqlDataReader
                    rs = comm.ExecuteReader
                    If rs.HasRows() Then
                        ' With several rows, each one overwrites meineLizenz, so the last row read
                        ' decides.
                        While rs.Read()
                            zeichen = rs.GetString(0)

                            meineLizenz.regNumber = rs.GetString(1)
                            meineLizenz.swVers = rs.GetString(2)
                            meineLizenz.licUser = rs.GetInt32(3)
                            meineLizenz.licMdt = rs.GetInt32(4)
                            meineLizenz.UserAusgecheckt = rs.GetInt32(5)
                            meineLizenz.swModul = rs.GetInt32(6)
                            meineLizenz.swdate = rs.GetDateTime(7)
                            If rs.IsDBNull(8) Then
                                meineLizenz.Name = ""
                            Else
                                meineLizenz.Name = rs.GetString(8)
                            End If
                        End While
                    Else
                        ' Wert kann nur durch löschen aufgerufen werden.
                        meineLizenz.regNumber = " "
                        meineLizenz.licUser = 1
                        meineLizenz.licMdt = 50
                        meineLizenz.swModul = 1
                    End If
                    rs.Close()
                End Using
                con.Close()
            End Using
        Catch ex As Exception
            ' After an exception the method still goes on with whatever meineLizenz held before.
            MsgBox("Fehler beim Auslesen der Lizenzdaten: " & ex.Message)
        End Try
        If meineLizenz.regNumber = " " Then
            ' registrierung nicht möglich
            getRegKey()
            res = False
        Else
            res = True
            Dim checklic As String
            Dim checklic_1 As String
            Dim checklic_2 As String
            Dim checklic_3 As String
            ' Four hash variants are accepted. They differ in the full date versus only its year,
            ' the salt text, and whether the getServerMAC text and swModul are included; matching
            ' any one counts as valid.
            checklic = CalculateMD5(meineLizenz.licUser & meineLizenz.regNumber & meineLizenz.licMdt & meineLizenz.swdate & meineLizenz.swModul & "LIZENZ_SALT" & getServerMAC() & meineLizenz.UserAusgecheckt)
            checklic_1 = CalculateMD5(meineLizenz.licUser & meineLizenz.regNumber & meineLizenz.licMdt & meineLizenz.swdate & meineLizenz.swModul & "LIZENZ_SALT-1" & meineLizenz.UserAusgecheckt)
            checklic_2 = CalculateMD5(meineLizenz.licUser & meineLizenz.regNumber & meineLizenz.licMdt & Year(meineLizenz.swdate) & meineLizenz.swModul & "LIZENZ_SALT-1" & meineLizenz.UserAusgecheckt)
            checklic_3 = CalculateMD5(meineLizenz.licUser & meineLizenz.regNumber & meineLizenz.licMdt & Year(meineLizenz.swdate) & "31LIZENZ_SALT" & getServerMAC() & meineLizenz.UserAusgecheckt)

            If zeichen = checklic Or zeichen = checklic_1 Or zeichen = checklic_2 Or zeichen = checklic_3 Then
                ' alles Ok, Aufruf MainForm
                res = True
            Else
                ' lizenz manipuliert, user auf 0 setzen
                If Len(meineLizenz.regNumber) <> 3 Then
                    MsgBox("Die Registrierung ist fehlerhaft! Bitte wenden Sie sich an den Support der BEISPIELSOFT GmbH!",
                           MsgBoxStyle.Critical)
                End If
                ' On a mismatch, 0 users and the " " marker leave callers in the unregistered
                ' state.
                meineLizenz.licUser = 0
                meineLizenz.regNumber = " "
                res = False
            End If
        End If
        versionCheck = res
    End Function

    '*************************************************************
    '* die Funktion überprüft, ob eine Zahl unter dem verschlüsselten MD5 mit den Startwert start und
    '* Länge Ende enthalten ist.
    '*************************************************************

    Public Function getZahlAusMD5(ByVal teil As String, ByVal start As Integer, ByVal ende As Integer) As Integer
        Dim ergebnis As Integer
        Dim zahl As Integer = 0
        ' Searches 0 to 1000 for the number whose CalculateMD5 text has the substring teil at
        ' position start with length ende. For example, if the matching piece comes from 42, the
        ' loop exits at 42 and 42 is returned.
        For zahl = 0 To 1000
            ' 0 bis 1000 durchlaufen und MD5 testen
            If teil = Mid(CalculateMD5(Format(zahl, "")), start, ende) Then Exit For
        Next zahl
        ' When nothing matches, the loop ends with zahl = 1001, so ergebnis keeps its default 0. A
        ' match on 0 gives the same result.
        If zahl < 1001 Then ergebnis = Val(zahl)
        Return ergebnis
    End Function

    Public Function softwareRegistrieren(ByVal freischaltCode As String) As Boolean
        Dim zeittest As String
        '* Code in die Version überspielen und festlegen ob demoversion oder registriert

        Dim myIndex As Integer
        Dim codeSplit() As String
        Dim sUserCode As String
        Dim sSws() As String

        codeSplit = freischaltCode.Split(New Char() {"-"c})

        myIndex = codeSplit.Count
        ' Achtung
        ' erstellen der Registrierung kann nur über den Programmnummerncode erfolgen
        If myIndex > 1 AndAlso Mid(codeSplit(0), 2, 4) + Right(codeSplit(1), 4) = Mid(CalculateMD5(Format(reg, "")), 20, 8) Then
            ' Defaults that a type "0" code keeps unchanged.
            meineLizenz.licMdt = 50
            meineLizenz.licUser = 1
            meineLizenz.swModul = 1
            Dim code As String
            ' The first character selects which limits the code carries.
            code = Left(freischaltCode, 1)

            Select Case code
                Case "0"
                Case "1"
                    ' The last five characters encode the user count through getZahlAusMD5, using
                    ' hash positions 20 to 24.
                    meineLizenz.licUser = getZahlAusMD5(Right(freischaltCode, 5), 20, 5)

                Case "2"
                    meineLizenz.licMdt = getZahlAusMD5(Right(freischaltCode, 5), 10, 5)

                Case "3" ' user und mdt
                    ' Type "3" carries both values: users in characters 13 to 17, measuring points
                    ' in the last five.
                    meineLizenz.licUser = getZahlAusMD5(Mid(freischaltCode, 13, 5), 20, 5)
                    meineLizenz.licMdt = getZahlAusMD5(Right(freischaltCode, 5), 10, 5)

                Case "9" ' freigabe demo
                    ' The sum of the two-digit year, month, day and hour must be matched by the
                    ' code's last two digits. For example, with a sum of 51, an ending of 50 or 51
                    ' gives a difference below 2 and enables demo mode.
                    zeittest = Val(Right(Year(Now), 2)) + Val(Month(Now)) + Val(DateAndTime.Day(Now)) + Val(Hour(Now))
                    If Val(zeittest) - Val(Right(freischaltCode, 2)) < 2 Then
                        bDemo = True
                        ' OK, freischalten
                    Else

                        MsgBox("Der Freischaltcode ist nicht korrekt, bitte wiederholen Sie " & vbCrLf &
                               "die Eingabe oder wenden Sie sich an die BEISPIELSOFT GmbH.", vbExclamation)
                        Return False
                    End If
                Case Else
                    MsgBox("Der Freischaltcode ist nicht korrekt, bitte wiederholen Sie " & vbCrLf &
                           "die Eingabe oder wenden Sie sich an die BEISPIELSOFT GmbH.", vbExclamation)
                    Return False
            End Select

            '/ # freischaltcode = [#][x][x][x][x][x-][x][x][x][x][x-][x][x]
            '/ code + md5(benutzer) + md5(mdt) + md5(ausgecheckt)


            ' Ausgecheckter User auslesen
            sSws = Split(freischaltCode, "-")
            ' Only a code with exactly four groups supplies a checked-out user count.
            If UBound(sSws) = 3 Then
                meineLizenz.UserAusgecheckt = CInt(sSws(2))
            Else
                meineLizenz.UserAusgecheckt = 0
            End If
            meineLizenz.swModul = Left(codeSplit(1), Len(codeSplit(1)) - 4)
            meineLizenz.regNumber = IIf(bDemo, "QD", "QS")
            ' Builds the number as QS or QD, then yyMMdd, a hyphen, three hash characters of reg
            ' and code characters 2 to 5. It is longer than three characters, so versionCheck
            ' reports a mismatch with the error message.
            meineLizenz.regNumber &= Format(Now, "yyMMdd") & "-" & Mid(CalculateMD5(Format(reg, "")), 11, 3) & Mid(freischaltCode, 2, 4)
            'lizenz datensatz anlegen
            Dim mysqlString As String
            Dim anz As Integer

            ' Anzahl Datensätze abrufen
            mysqlString = "Select count([Lizenz]) From LicVersion"
            Using con As New SqlConnection(strConnectionstring)
                con.Open()
                Using comm As New SqlCommand(mysqlString, con)
                    anz = comm.ExecuteScalar()
                End Using

                ' Existing rows only get the new registration number and licensee; a first row is
                ' inserted with all fields from meineLizenz.
                If anz > 0 Then
                    mysqlString = "Update LicVersion set [Lizenz] = @1,[LizenzNehmer]=@2"
                Else
                    mysqlString = "Insert into LicVersion ([Lizenz],[LizenzNehmer],[Version],[AnzUser],[AnzMdt],[Ausgecheckt],[Modul],[Stand]) Values (@1,@2,@3,@4,@5,@6,@7,@8)"
                End If

                Using comm As New SqlCommand(mysqlString, con)
                    comm.Parameters.Clear()

                    comm.Parameters.AddWithValue("@1", meineLizenz.regNumber)
                    comm.Parameters.AddWithValue("@2", meineLizenz.Name)
                    If anz = 0 Then
                        comm.Parameters.AddWithValue("@3", meineLizenz.swVers)
                        comm.Parameters.AddWithValue("@4", meineLizenz.licUser)
                        comm.Parameters.AddWithValue("@5", meineLizenz.licMdt)
                        comm.Parameters.AddWithValue("@6", meineLizenz.UserAusgecheckt)
                        comm.Parameters.AddWithValue("@7", meineLizenz.swModul)
                        comm.Parameters.AddWithValue("@8", meineLizenz.swdate)
                    End If

                    anz = comm.ExecuteScalar
                End Using

                ' erstellungsdatum eintragen
                mysqlString = "Update [Datenbank] set [Erstellt_am] = (SELECT create_date FROM sys.databases where Name = 'IXLEREN')"
                Using comm As New SqlCommand(mysqlString, con)
                    comm.Parameters.Clear()

                    comm.ExecuteNonQuery()
                End Using

                con.Close()
            End Using

            ' versionUpdate rewrites the row with the new limits and LizenzCheck, so the next
            ' versionCheck finds a hashed row.
            versionUpdate()
            Return True
        Else
            MsgBox("Der Freischaltcode ist nicht korrekt, bitte wiederholen Sie " & vbCrLf & "die Eingabe oder wenden Sie sich an die Beispielsoft GmbH.", vbExclamation)
            Return False
        End If

    End Function
    Public Sub versionUpdate()
        Dim anz As Integer
        Dim mysqlString As String

        ' Anzahl Datensätze abrufen
        mysqlString = "Select count([Lizenz]) From LicVersion"
        Try
            Using con As New SqlConnection(strConnectionstring)
                con.Open()
                Using comm As New SqlCommand(mysqlString, con)
                    ' The row count decides between updating every existing row and inserting the
                    ' first one.
                    anz = comm.ExecuteScalar()
                End Using

                If anz > 0 Then
                    mysqlString = "Update LicVersion set [Lizenz] = @1,[Version]=@2,[AnzUser]=@3,[Anzmdt]=@4,[Ausgecheckt]=@5,[Modul]=@6,[Stand]=@7,[LizenzCheck]=@8"
                Else
                    mysqlString = "Insert into LicVersion ([Lizenz],[Version],[AnzUser],[Anzmdt],[Ausgecheckt],[Modul],[Stand],[LizenzCheck]) Values (@1,@2,@3,@4,@5,@6,@7,@8)"
                End If

                Using comm As New SqlCommand(mysqlString, con)
                    Dim zeit As Date
                    ' The formatted text is converted back to a Date using the current culture's
                    ' rules, which also drops fractions of a second.
                    zeit = Format(Now, "dd.MM.yyyy HH:mm:ss")
                    comm.Parameters.Clear()

                    comm.Parameters.AddWithValue("@1", meineLizenz.regNumber)
                    comm.Parameters.AddWithValue("@2", Application.ProductVersion)
                    comm.Parameters.AddWithValue("@3", meineLizenz.licUser)
                    comm.Parameters.AddWithValue("@4", meineLizenz.licMdt)
                    comm.Parameters.AddWithValue("@5", meineLizenz.UserAusgecheckt)
                    comm.Parameters.AddWithValue("@6", meineLizenz.swModul)
                    comm.Parameters.AddWithValue("@7", zeit)
                    ' The check hash uses the registration number without spaces and only the year
                    ' of the timestamp, so the same inputs give the same hash all year.
                    comm.Parameters.AddWithValue("@8", CalculateMD5(meineLizenz.licUser & Replace(meineLizenz.regNumber, " ", "") & meineLizenz.licMdt & zeit.Year & meineLizenz.swModul & "LIZENZ_SALT" & getServerMAC() & meineLizenz.UserAusgecheckt))

                    comm.ExecuteScalar()
                End Using
                con.Close()
            End Using
        Catch ex As Exception
            ' Database errors are only shown to the user, so meineLizenz is not rolled back.
            MsgBox(ex.Message)
        End Try
    End Sub
End Module
