Imports System.Data.SqlClient
Imports IxleRen

''' <summary>
''' The data layer against the shipped schema: login, the database update, the licence check and a
''' document's bytes.
''' </summary>
Public Class DatenbankTests

    <Fact>
    Public Sub Anmeldung_AdministratorMitAllenRechten_FalschesPasswortAbgewiesen()
        Dim falsch As New Benutzer
        Assert.Equal("Passwort nicht korrekt!", falsch.ladeBenutzer(1, "falsch"))
        Assert.False(falsch.istAngemeldet)

        Dim admin As New Benutzer
        Assert.Equal("", admin.ladeBenutzer(1, "admin"))
        Assert.True(admin.istAngemeldet)
        For Each recht As Benutzer.enumBerechtigungsOptionen In [Enum].GetValues(GetType(Benutzer.enumBerechtigungsOptionen))
            Assert.True(admin.hatBerechtigung(recht), recht.ToString())
        Next
        Assert.True(Benutzer.bereitsAngemeldet(1))
        admin.abmelden()
        Assert.False(Benutzer.bereitsAngemeldet(1))
    End Sub

    <Fact>
    Public Sub DBUpdate_AktuellesSchemaBleibt_FehlerImBlockWirdGemeldet()
        Using meldungen As New Meldungen
            modUpdateDB.DBUpdate()
            Assert.Empty(meldungen.Texte)
        End Using
        Assert.Equal("2.0.13", CStr(Abfrage("select Version from Datenbank")).Trim())

        ' From 2.0.12 the 2.0.13 block runs again: its unguarded ADD of an existing Intervall column
        ' fails, the rest of its list is skipped with a message, and the version stays.
        Abfrage("update Datenbank set Version = '2.0.12'")
        Using meldungen As New Meldungen
            modUpdateDB.DBUpdate()
            Assert.Contains(meldungen.Texte, Function(t) t.Contains("Intervall"))
        End Using
        Assert.Equal("2.0.12", CStr(Abfrage("select Version from Datenbank")).Trim())

        ' Without the Datenbank table every block runs from the start: 2.0.0 creates the table, the
        ' later ones bring it to 2.0.12, and the failing 2.0.13 block leaves it there.
        Abfrage("drop table Datenbank")
        Using meldungen As New Meldungen
            modUpdateDB.DBUpdate()
        End Using
        Assert.Equal("2.0.12", CStr(Abfrage("select Version from Datenbank")).Trim())
        Assert.Equal(1, CInt(Abfrage("select count(*) from Datenbank")))
        Abfrage("update Datenbank set Version = '2.0.13'")
        ' Blocks 2.0.9 and 2.0.12 take their new rights from every profile; the administrator's are given back.
        Abfrage("update UserProfile set ArbeitshilfebearbeitenUebersicht = 1, WiederaufnahmeAendern = 1 where profil_id = 1")
    End Sub

    <Fact>
    Public Sub VersionCheck_OhneLizenzBleibtDieDemo()
        Assert.False(modLizenzverwaltung.versionCheck())
        Assert.Equal(1, modLizenzverwaltung.meineLizenz.licUser)
        Assert.Equal(" ", modLizenzverwaltung.meineLizenz.regNumber)
    End Sub

    <Fact>
    Public Sub Vorlage_LaedtDieGespeichertenBytesUnveraendert()
        Dim daten(4999) As Byte
        Dim zufall As New Random(7)
        zufall.NextBytes(daten)
        Dim id As Integer = CInt(Abfrage("insert into Vorlagen (Daten, Anzeigename, Art, Dateiname, Endung, Eingespielt, VersionUp, VersionLo, Kommentar, istFreigegeben, Sortierung) values (@p0, 'Test', 0, 'test.docx', '.docx', 1, 1, 0, '', 1, 'Test'); select SCOPE_IDENTITY()", daten))
        Dim vorlage As New Vorlage(id, "admin", True)
        Assert.Equal("test.docx", vorlage.Dateiname)
        Assert.Equal(daten, File.ReadAllBytes(vorlage.Dateipfad))
    End Sub

    <Fact>
    Public Sub SqlFehler_KommtAlsSqlException()
        Dim fehler = Assert.Throws(Of SqlException)(Function() Abfrage("select Spalte_gibt_es_nicht from Benutzer"))
        Assert.Contains("Spalte_gibt_es_nicht", fehler.Message)
    End Sub
End Class
