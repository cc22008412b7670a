Imports System.Windows.Forms
Imports IxleRen

''' <summary>
''' The typed datasets and table adapters that the views load, against the shipped schema: each view's
''' own load fills its typed table with the rows a test inserts, with their filters and types.
''' </summary>
Public Class DatensatzTests

    Private Shared Function Einfuegen(sql As String, ParamArray werte() As Object) As Integer
        Return CInt(Abfrage(sql & "; select SCOPE_IDENTITY()", werte))
    End Function

    Private Shared Function NeuerBenutzer(kuerzel As String, Optional passwort As String = Nothing) As Integer
        Return Einfuegen("insert into Benutzer (Vorname, Nachname, kuerzel, Passwort, alleMandanten, lastlogin) values ('Test', @p0, @p0, @p1, 1, '2024-05-06 07:08:09')", kuerzel, If(passwort Is Nothing, Nothing, CalculateMD5(passwort)))
    End Function

    ''' <summary>
    ''' TreeView IDs are not generated by the table, so the next ID is the current maximum plus one,
    ''' with isnull giving 1 on an empty table (a maximum of 41 gives 42). ParentID 0 makes a
    ''' top-level node and dateiID 0 a node without a file. ListimageUrl 3 and the two flags set to
    ''' 1 are the values the tree tests expect.
    ''' </summary>
    Private Shared Function NeuerKnoten(titel As String, Optional dateiID As Integer = 0, Optional parentID As Integer = 0) As Integer
        Dim id As Integer = CInt(Abfrage("select isnull(max(ID), 0) + 1 from TreeView"))
        Abfrage("insert into TreeView (ID, ParentID, Titel, ListimageUrl, ArbeitshilfeID, istSichtbar, istSchreibgeschuetzt) values (@p0, @p1, @p2, 3, @p3, 1, 1)", id, parentID, titel, dateiID)
        Return id
    End Function

    ''' <summary>
    ''' Generic, so the caller keeps the concrete form type and its typed datasets. Show raises the
    ''' form's Load, and DoEvents works off the messages queued by showing it, so what the form
    ''' loads on opening is in its tables before the test reads them.
    ''' </summary>
    Private Shared Function Zeigen(Of T As Form)(formular As T) As T
        formular.Show()
        Application.DoEvents()
        Return formular
    End Function

    ''' <summary>
    ''' The board and both appendix views fill their typed tables when constructed, without being
    ''' shown. Each check uses Single, so a missing or duplicated row fails as well as a wrong
    ''' value.
    ''' </summary>
    <Fact>
    Public Sub Board_UndAnlagenAundB_ZeigenIhreZeilenMitTypen()
        ' A whole-second value survives the round trip through a SQL datetime column unchanged, so
        ' it can be compared with Assert.Equal.
        Dim stand As New Date(2024, 3, 15, 10, 30, 0)
        Dim freigabe As Integer = Einfuegen("insert into Arbeitshilfen_IxleRen (Anzeigename, istFreigegeben) values ('DS Board', 1)")
        ' RefTCMSAHID points at the released row inserted just above; the view's istFreigegeben is
        ' expected to come from that row.
        Dim punkt As Integer = Einfuegen("insert into TreeViewIxleRen (ParentID, Referenz, Titel, Ja, Nein, [Stand am], Sichtbar, ArbeitshilfeID, isBold, RefTCMSAHID) values (0, 'DS-B1', 'DS Boardpunkt', 1, 0, @p0, 1, 42, 1, @p1)", stand, freigabe)
        Using board As New UCIxleRen
            Dim zeile = board.IxleRenDataSet4.View_IxleRen.Single(Function(z) z.ID = punkt)
            Assert.Equal("DS Boardpunkt", zeile.Titel)
            Assert.True(zeile.Ja)
            ' Ja = 1 and Nein = 0 are expected to surface as Pflichteinhaltung_J true and
            ' Pflichteinhaltung_N false.
            Assert.True(zeile.Pflichteinhaltung_J)
            Assert.False(zeile.Pflichteinhaltung_N)
            Assert.Equal(stand, zeile.Stand_am)
            Assert.Equal(42, zeile.ArbeitshilfeID)
            Assert.True(zeile.istFreigegeben)
            ' Kontrolle am was never written. Reading a NULL through the typed property would
            ' throw, so the generated IsKontrolle_amNull check is used.
            Assert.True(zeile.IsKontrolle_amNull())

            ' The refresh replaces the rows rather than adding to them.
            Abfrage("update TreeViewIxleRen set Titel = 'DS Boardpunkt neu' where ID = @p0", punkt)
            ' Single after the reload proves the row was replaced, not appended a second time.
            board.reloadTreelist()
            Assert.Equal("DS Boardpunkt neu", board.IxleRenDataSet4.View_IxleRen.Single(Function(z) z.ID = punkt).Titel)
        End Using

        ' Only external fulfilment is ticked here, so the assertions can tell the two flags apart.
        Dim zeileA As Integer = Einfuegen("insert into TreeViewIxleRenAnlageA (Referenz, Titel, Sichtbar, ArbeitshilfeID, AufgabenerfüllungIntern, AufgabenerfüllungExtern, AufgabenerfüllungExternName, [Kontrolle am], hatCBExtern) values ('DS-A1', 'DS Anlage A', 1, 7, 0, 1, 'Kanzlei DS', @p0, 1)", stand)
        Using anlageA As New UCAnlageA
            Dim zeile = anlageA.IxleRenDataSet1.TreeViewIxleRenAnlageA.Single(Function(z) z.ID = zeileA)
            Assert.False(zeile.AufgabenerfüllungIntern)
            Assert.True(zeile.AufgabenerfüllungExtern)
            Assert.Equal("Kanzlei DS", zeile.AufgabenerfüllungExternName)
            Assert.Equal(stand, zeile.Kontrolle_am)
            Assert.Equal(7, zeile.ArbeitshilfeID)
        End Using

        Dim zeileB As Integer = Einfuegen("insert into TreeViewIxleRenAnlageB (Referenz, Titel, Sichtbar, ArbeitshilfeID, Kenntnisnahme, Information_GL, [Wiederaufnahme am]) values ('DS-B1', 'DS Anlage B', 1, 8, 1, 1, @p0)", stand)
        Using anlageB As New UCAnlageB
            ' The row is changed after the control has loaded. The new value can only appear if
            ' reloadGridView fetches again from the database.
            Abfrage("update TreeViewIxleRenAnlageB set Kenntnisnahme = 0 where ID = @p0", zeileB)
            anlageB.reloadGridView()
            Dim zeile = anlageB.IxleRenDataSet1.TreeViewIxleRenAnlageB.Single(Function(z) z.ID = zeileB)
            Assert.False(zeile.Kenntnisnahme)
            ' Information_GL, inserted as 1, is read through the typed column Information_GL1.
            Assert.True(zeile.Information_GL1)
            Assert.Equal(stand, zeile.Wiederaufnahme_am)
            Assert.Equal(8, zeile.ArbeitshilfeID)
        End Using
    End Sub

    <Fact>
    Public Sub BoardBearbeiten_AlleZeilen_IndividuelleNurArtNull_DateienOhneKopien()
        ' The reference numbers start 1000 above any existing ParentIDRef, so the RefParentID
        ' joins meet only this test's rows: the visible node and the Art-0 paper share ref, and
        ' the hidden node and the Art-1 copy share ref + 1.
        Dim ref As Integer = CInt(Abfrage("select isnull(max(ParentIDRef), 0) + 1000 from Arbeitshilfen"))
        Dim sichtbar As Integer = Einfuegen("insert into TreeViewIxleRen (ParentID, Referenz, Titel, Sichtbar, RefParentID, NAVorhanden, Reihenfolge) values (0, 'DS-E1', 'DS sichtbar', 1, @p0, 1, 'DS1')", ref)
        Dim versteckt As Integer = Einfuegen("insert into TreeViewIxleRen (ParentID, Referenz, Titel, Sichtbar, RefParentID, Reihenfolge) values (0, 'DS-E2', 'DS versteckt', 0, @p0, 'DS2')", ref + 1)
        Dim datei As Integer = Einfuegen("insert into Arbeitshilfen (Anzeigename, Dateiname, [Index], ID_Orginal, Prozess, Art, ParentIDRef, ID_Edit) values ('DS Datei', 'ds_board.docx', '1', 0, 'DS', 0, @p0, 0)", ref)
        ' A working copy: Art 1 and a non-zero ID_Edit, hung on the hidden node's reference.
        Dim kopie As Integer = Einfuegen("insert into Arbeitshilfen (Anzeigename, Dateiname, [Index], ID_Orginal, Prozess, Art, ParentIDRef, ID_Edit) values ('DS Kopie', 'ds_kopie.docx', '1', 0, 'DS', 1, @p0, 9)", ref + 1)

        ' The editor lists the hidden rows too, so they can be shown again.
        Using editor As New UCIxleRenEdit
            Dim zeilen = editor.IxleRenDataSet1.TreeViewIxleRen
            Assert.True(zeilen.Single(Function(z) z.ID = sichtbar).Sichtbar)
            Assert.False(zeilen.Single(Function(z) z.ID = versteckt).Sichtbar)
        End Using

        ' The customisation view joins the work paper of Art 0 (or none) by RefParentID; a node
        ' whose only paper has another Art is left out.
        Using anpassen As New UCIxleRen_EDIT
            Dim zeilen = anpassen.IxleRenDataSet5.View_IxleRen_Individuel
            Dim zeile = zeilen.Single(Function(z) z.ID = sichtbar)
            Assert.Equal("ds_board.docx", zeile.Dateiname)
            Assert.Equal(0, zeile.Art)
            Assert.True(zeile.NAVorhanden)
            Assert.DoesNotContain(zeilen, Function(z) z.ID = versteckt)
        End Using

        ' The file lookup of "Zeile einfügen" lists the papers, not their working copies.
        Using einfuegen = Zeigen(New UCIxleRen_EDIT_AddData(sichtbar, "DS-E1", "DS sichtbar", ref))
            Dim dateien = einfuegen.IXLERENDataSet.View_GARRIBEX_Individuelle_Dateien
            ' RefId carries the paper's ParentIDRef, which ties the lookup row to the node.
            Assert.Equal(ref, dateien.Single(Function(z) z.ID = datei).RefId)
            Assert.DoesNotContain(dateien, Function(z) z.ID = kopie)
            einfuegen.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GARRIBEXDatenBearbeiten_BaumMitDateiUndZugeordnetenKuerzeln()
        Dim ersterBearbeiter As Integer = NeuerBenutzer("dsb1")
        Dim zweiterBearbeiter As Integer = NeuerBenutzer("dsb2")
        Dim kontrolle As Integer = NeuerBenutzer("dsk1")
        ' Art 1, a 30-day resubmission interval and Intervall 6 are stored to see which of them
        ' the editing view carries through.
        Dim datei As Integer = Einfuegen("insert into TreeviewDateien (Dateiname, Endung, VersionUp, VersionLo, WiederauflageTage, WiederauflageVerpflichtend, Art, Prozess, Intervall) values ('ds_baum.docx', '.docx', 3, 1, 30, 1, 1, 'DS Prozess', 6)")
        Dim ordner As Integer = NeuerKnoten("DS Ordner")
        Dim knoten As Integer = NeuerKnoten("DS Datei (AH)", datei, ordner)
        ' Two editors on the same file (@p2 used twice) make the view aggregate more than one
        ' kuerzel.
        Abfrage("insert into UserBearbeiter (Benutzer_ID, AH_ID) values (@p0, @p2), (@p1, @p2)", ersterBearbeiter, zweiterBearbeiter, datei)
        Abfrage("insert into UserKontrolle (Benutzer_ID, AH_ID) values (@p0, @p1)", kontrolle, datei)

        Using ansicht As New UCTCMSEdit
            Dim zeilen = ansicht.IxleRenDataSet2.View_Treeview
            Dim zeile = zeilen.Single(Function(z) z.ID = knoten)
            Assert.Equal(ordner, zeile.ParentID)
            Assert.Equal("ds_baum.docx", zeile.Dateiname)
            Assert.Equal(3, zeile.VersionUp)
            Assert.Equal(30, zeile.WiederauflageTage)
            Assert.True(zeile.WiederauflageVerpflichtend)
            ' ListimageUrl and istSichtbar are Byte columns in the typed table, so the expected
            ' values are given as Byte.
            Assert.Equal(CByte(3), zeile.ListimageUrl)
            Assert.Equal(CByte(1), zeile.istSichtbar)
            Assert.True(zeile.istSchreibgeschuetzt)
            ' BEARBEITER is a comma-separated list of kuerzel in no fixed order, so it is split
            ' and sorted before comparing.
            Assert.Equal({"dsb1", "dsb2"}, zeile.BEARBEITER.Split(","c).OrderBy(Function(k) k).ToArray())
            Assert.Equal("dsk1", zeile.KONTROLLE)

            Dim ordnerZeile = zeilen.Single(Function(z) z.ID = ordner)
            ' The folder node has ArbeitshilfeID 0, so nothing is joined to it and its file and
            ' editor columns stay NULL.
            Assert.True(ordnerZeile.IsDateinameNull())
            Assert.True(ordnerZeile.IsBEARBEITERNull())
        End Using
    End Sub

    <Fact>
    Public Sub ArbeitshilfenZuordnen_JederBenutzerSiehtNurSeineKnoten()
        Dim anna As Integer = NeuerBenutzer("dsanna")
        Dim bernd As Integer = NeuerBenutzer("dsbernd")
        Dim datei As Integer = Einfuegen("insert into TreeviewDateien (Dateiname, VersionUp, VersionLo) values ('ds_zuordnen.docx', 2, 4)")
        Dim ordner As Integer = NeuerKnoten("DS Zuordnen")
        Dim knoten As Integer = NeuerKnoten("DS Zuordnen Datei", datei, ordner)
        ' Only the first user is assigned the folder and the file node. The second user has no
        ' rows, which tests the case of no assignments.
        Abfrage("insert into UserArbeitshilfen (benutzer_id, treeviewDateienAH_id) values (@p0, @p1), (@p0, @p2)", anna, ordner, knoten)

        Using ansicht As New UCArbeitshilfeZuordnen
            ' ShowDataUser fills the user grid. Each user's row is then found by its Id cell, and
            ' focusing that row makes showDataAH load that user's nodes.
            ansicht.ShowDataUser()
            ' Counted after the test's inserts. The view is expected to list every tree node for
            ' every user, with istSichtbar marking only the assigned ones (1 for the first user, 0
            ' for the second).
            Dim knotenAnzahl As Integer = CInt(Abfrage("select count(*) from TreeView"))
            For Each benutzer In {anna, bernd}
                Dim zeile As Integer = Enumerable.Range(0, ansicht.GridView1.RowCount).Single(Function(i) CInt(ansicht.GridView1.GetRowCellValue(i, "Id")) = benutzer)
                ansicht.GridView1.FocusedRowHandle = zeile
                ansicht.showDataAH()

                Dim zeilen = ansicht.IxleRenDataSet1.View_ArbeitshilfenUser
                Assert.Equal(knotenAnzahl, zeilen.Count)
                Dim erwartet As Integer = If(benutzer = anna, 1, 0)
                Assert.Equal(erwartet, zeilen.Single(Function(z) z.ID = ordner).istSichtbar)
                Dim dateiZeile = zeilen.Single(Function(z) z.ID = knoten)
                Assert.Equal(erwartet, dateiZeile.istSichtbar)
                Assert.Equal(4, dateiZeile.VersionLo)
                Assert.True(dateiZeile.istSchreibgeschuetzt)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Arbeitsplatz_KontrolleUndWiederaufnahme_UebersichtDerEinheit_AnlagenSpeichernUndLoeschen()
        Dim einheit As Integer = Einfuegen("insert into Einheit (Nr, Name) values (77, 'DS Einheit')")
        ' A profile with the overview right, joined to the new user below. The password "ds" lets
        ' ladeBenutzer log in later.
        Dim profil As Integer = Einfuegen("insert into UserProfile (name, ArbeitshilfebearbeitenUebersicht) values ('DS Übersicht', 1)")
        Dim benutzerID As Integer = NeuerBenutzer("dsplatz", "ds")
        Abfrage("insert into UserProfilMembers (profil_id, user_id) values (@p0, @p1)", profil, benutzerID)
        ' The original IDs start 1000 above any existing ID_Orginal. UserBearbeiter and
        ' UserKontrolle refer to papers by these ID_Orginal values, not by the row IDs that
        ' Einfuegen returns.
        Dim basis As Integer = CInt(Abfrage("select isnull(max(ID_Orginal), 0) + 1000 from Arbeitshilfen"))
        ' The string weiteres supplies the last two values, istFreigegeben and Wiederaufnahme am.
        ' The name also serves as Sortierung, and VersionUp 2 with VersionLo 5 is what later reads
        ' as "2.5".
        Dim papier = Function(name As String, orginal As Integer, inEinheit As Integer, weiteres As String)
                         Return Einfuegen("insert into Arbeitshilfen (Anzeigename, Dateiname, [Index], Endung, Prozess, ID_Orginal, ID_Edit, einheit_ID, VersionUp, VersionLo, Sortierung, istFreigegeben, [Wiederaufnahme am]) values (@p0, 'ds.docx', '1', 'docx', 'DS', @p1, 0, @p2, 2, 5, @p0, " & weiteres & ")", name, orginal, inEinheit)
                     End Function
        ' A paper due for re-examination takes its process name from the tree node whose title
        ' starts with the paper's number up to the first dot.
        Dim nummer As String = "DS" & basis
        ' With basis 1000 the titles read "DS1000.1 in Arbeit" and so on; the part before the
        ' first dot, "DS1000", matches the node "DS1000. Prozess" created below.
        Dim inArbeit As Integer = papier(nummer & ".1 in Arbeit", basis, einheit, "0, null")
        Dim zurKontrolle As Integer = papier(nummer & ".2 zur Kontrolle", basis + 1, einheit, "1, null")
        Dim faellig As Integer = papier(nummer & ".3 fällig", basis + 2, einheit, "0, '2020-01-01'")
        Dim andereEinheit As Integer = papier(nummer & ".4 Zentrale", basis + 3, 1, "0, null")
        ' The user edits papers 1, 3 and 4 and controls paper 2; paper 4 sits in Einheit 1 rather
        ' than the test's Einheit.
        Abfrage("insert into UserBearbeiter (Benutzer_ID, AH_ID) values (@p0, @p1), (@p0, @p2), (@p0, @p3)", benutzerID, basis, basis + 2, basis + 3)
        Abfrage("insert into UserKontrolle (Benutzer_ID, AH_ID) values (@p0, @p1)", benutzerID, basis + 1)
        NeuerKnoten(nummer & ". Prozess")

        ' The logged-in user and Einheit on frmStart are shared state. They are saved here and
        ' restored in Finally, so later tests see the previous values.
        Dim vorherBenutzer = frmStart.angemeldeterBenutzer, vorherEinheit = frmStart.angemeldeteEinheit
        Dim ich As New Benutzer
        Try
            Using meldungen As New Meldungen, platz As New UCTCMSArbeitsplatz, uebersicht As New UCArbeitsplatzUebersicht
                Assert.Equal("", ich.ladeBenutzer(benutzerID, "ds"))
                ' Set before any filter of the workplace runs.
                frmStart.angemeldeterBenutzer = ich
                frmStart.angemeldeteEinheit = New Einheit(einheit)

                ' The control list drops a paper once its control is stamped; the re-examination list
                ' names the process after the tree node.
                Dim liste = platz.IxleRenDataSet1.View_TreeviewArbeitsplatz
                ' Only the released paper that the user controls qualifies, so the filter reports
                ' one row.
                Assert.Equal(1, platz.Filter_Kontrolle())
                Assert.Equal(zurKontrolle, liste.Single().ID)
                Abfrage("update Arbeitshilfen set [Kontrolle am] = getdate() where ID = @p0", zurKontrolle)
                ' Stamping Kontrolle am in the database is enough: rerunning the filter reads
                ' afresh and drops the row.
                Assert.Equal(0, platz.Filter_Kontrolle())

                ' Only the paper with a past Wiederaufnahme date in the user's Einheit qualifies.
                ' The others have no date, and paper 4 belongs to another Einheit.
                Assert.Equal(1, platz.Filter_Wiederaufnahme())
                Dim zeile = liste.Single()
                Assert.Equal(faellig, zeile.ID)
                Assert.Equal(nummer & ". Prozess", zeile.Prozess)
                Assert.Equal(New Date(2020, 1, 1), zeile.Wiederaufnahme_am)
                ' Version is not a typed column, so it is read by name. It joins VersionUp and
                ' VersionLo, 2 and 5, into "2.5".
                Assert.Equal("2.5", zeile("Version"))
                Assert.False(zeile.gesperrt)

                ' An attachment to the focused paper lands in Arbeitshilfen_Ablage with its bytes.
                Dim anhang As String = Path.Combine(Path.GetTempPath(), "ds_anhang_" & Guid.NewGuid().ToString("N") & ".pdf")
                File.WriteAllBytes(anhang, {1, 2, 3, 250})
                Try
                    Assert.True(platz.DateiAnhangHinzufügen(anhang))
                Finally
                    ' The local file is deleted straight after adding, so the checks below prove
                    ' the bytes are held in the table.
                    File.Delete(anhang)
                End Try
                Dim anlage = platz.IxleRenDataSet1.Arbeitshilfen_Ablage.Single()
                ' The attachment is filed under the paper focused after the resubmission filter,
                ' the one due paper.
                Assert.Equal(faellig, anlage.ID_Arbeitshilfen)
                Assert.Equal(Path.GetFileName(anhang), anlage.Dateiname)
                Assert.Equal(New Byte() {1, 2, 3, 250}, anlage.Daten)
                ' Deleting must empty both the attachment grid and the Arbeitshilfen_Ablage rows
                ' of that paper.
                platz.AnlageLoeschen()
                Assert.Equal(0, platz.GridViewAnlagen.RowCount)
                Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_Ablage where ID_Arbeitshilfen = @p0", faellig)))

                ' The overview lists every paper of the Einheit, whoever edits it.
                uebersicht.reloadTreelist()
                ' Three papers belong to the test's Einheit. The one in Einheit 1 must not appear.
                Dim alle = uebersicht.IxleRenDataSet1.View_TreeviewArbeitsplatz.Select(Function(z) z.ID).ToList()
                Assert.Equal(3, alle.Count)
                Assert.DoesNotContain(andereEinheit, alle)
                Assert.DoesNotContain(meldungen.Texte, Function(t) t.Contains("Fehler beim"))
            End Using
        Finally
            frmStart.angemeldeterBenutzer = vorherBenutzer
            frmStart.angemeldeteEinheit = vorherEinheit
            ich.abmelden()
        End Try
    End Sub

    <Fact>
    Public Sub Vorlagen_ListeZeigtAlle_DateiDialogNurFreigegebene()
        Dim eingespielt As New Date(2024, 1, 2, 3, 4, 5)
        ' The released template has Eingespielt set; the locked one has it NULL and istFreigegeben
        ' 0.
        Dim frei As Integer = Einfuegen("insert into Vorlagen (Anzeigename, Art, Dateiname, Endung, Eingespielt, VersionUp, VersionLo, istFreigegeben, Sortierung) values ('DS Vorlage frei', 1, 'ds_frei.docx', '.docx', @p0, 4, 2, 1, 'DS1')", eingespielt)
        Dim gesperrt As Integer = Einfuegen("insert into Vorlagen (Anzeigename, Art, Dateiname, Endung, VersionUp, VersionLo, istFreigegeben, Sortierung) values ('DS Vorlage gesperrt', 0, 'ds_gesperrt.docx', '.docx', 1, 0, 0, 'DS2')")

        ' The template list loads on construction and shows both, released or not.
        Using liste As New UCVorlagen
            Dim zeilen = liste.IxleRenDataSet21.Vorlagen
            Dim zeile = zeilen.Single(Function(z) z.ID = frei)
            Assert.Equal(eingespielt, zeile.Eingespielt)
            Assert.Equal(4, zeile.VersionUp)
            Assert.True(zeile.istFreigegeben)
            Assert.False(zeilen.Single(Function(z) z.ID = gesperrt).istFreigegeben)
        End Using

        ' The new-file dialog is shown so its template table loads. Only released templates may
        ' reach it, and loading must raise no message.
        Using meldungen As New Meldungen, dialog = Zeigen(New frmEditBaumDateiNeu(Nothing, True, True))
            Dim zeilen = dialog.IXLERENDataSet3.Vorlagen
            Assert.Contains(zeilen, Function(z) z.ID = frei)
            Assert.DoesNotContain(zeilen, Function(z) z.ID = gesperrt)
            Assert.All(zeilen, Sub(z) Assert.True(z.istFreigegeben))
            Assert.Empty(meldungen.Texte)
            dialog.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Verwaltung_EinheitenProfileBenutzerUndMailserverLaden()
        ' Arbitrary bytes, including 0 and 255, compared byte for byte after loading.
        Dim logo As Byte() = {137, 80, 78, 71, 0, 255}
        Dim einheit As Integer = Einfuegen("insert into Einheit (Nr, Name, Ort, Mutterkonzern, Logo) values (42, 'DS Gesellschaft', 'Ulm', 1, @p0)", logo)
        Dim profil As Integer = Einfuegen("insert into UserProfile (name, Serverkonfigurieren, DashboardAnsicht) values ('DS Profil', 1, 0)")
        Dim benutzer As Integer = NeuerBenutzer("dsverw")
        ' This row is removed in Finally, so it does not outlive the test even when an assertion
        ' fails.
        Dim server As Integer = Einfuegen("insert into EmailServer (Adresse, Port, enableHTMl, Benutzername, Passwort, Emailabsender, Betreff, enableSsl) values ('smtp.ds.test', 587, 0, 'ds', '', '', '', 1)")
        Try
            Using liste As New UCGesellschaftenListe
                Dim zeile = liste.IxleRenDataSet51.Einheit.Single(Function(z) z.Id = einheit)
                Assert.Equal(42, zeile.Nr)
                Assert.True(zeile.Mutterkonzern)
                Assert.Equal(logo, zeile.Logo)
            End Using

            Using meldungen As New Meldungen
                Using dialog = Zeigen(New frmEditBenutzerNeu())
                    Assert.Equal("DS Gesellschaft", dialog.IXLERENDataSet5.Einheit.Single(Function(z) z.Id = einheit).Name)
                    Dim rolle = dialog.IXLERENDataSet.UserProfile.Single(Function(z) z.profil_id = profil)
                    Assert.True(rolle.Serverkonfigurieren)
                    Assert.False(rolle.DashboardAnsicht)
                    dialog.Close()
                End Using

                Using dialog = Zeigen(New frmEditGesellschaft())
                    Dim zeile = dialog.IxleRenDataSet1.Benutzer.Single(Function(z) z.Id = benutzer)
                    ' NeuerBenutzer writes the kuerzel into Nachname as well, so this is the name
                    ' followed by ", " and the Vorname "Test".
                    Assert.Equal("dsverw, Test", zeile.Anmeldung)
                    Assert.True(zeile.alleMandanten)
                    Assert.Equal(New Date(2024, 5, 6, 7, 8, 9), zeile.lastlogin)
                    dialog.Close()
                End Using

                Using dialog = Zeigen(New frmServer())
                    Dim zeile = dialog.IXLERENDataSet1.EmailServer.Single(Function(z) z.ID = server)
                    ' Port is a Short column in the typed table.
                    Assert.Equal(CShort(587), zeile.Port)
                    Assert.True(zeile.enableSsl)
                    Assert.False(zeile.enableHTMl)

                    ' "Speichern" writes the row back through the adapter's UPDATE, which finds the row
                    ' by all its original values (as frmServer writes them: empty texts, not NULL).
                    zeile.Port = 25
                    zeile.Betreff = "DS Betreff"
                    ' The adapter reports one affected row. Zero would mean the UPDATE's match on
                    ' the original values found nothing.
                    Assert.Equal(1, dialog.EmailServerTableAdapter.Update(dialog.IXLERENDataSet1.EmailServer))
                    ' Filtering on Port = 25 shows that both changed columns reached the database
                    ' in the same row.
                    Assert.Equal("DS Betreff", CStr(Abfrage("select Betreff from EmailServer where ID = @p0 and Port = 25", server)))
                    dialog.Close()
                End Using
            End Using
        Finally
            Abfrage("delete from EmailServer where ID = @p0", server)
        End Try
    End Sub

    <Fact>
    Public Sub Historie_VersionenNeuesteZuerstMitIhrenBytes()
        Dim papier As Integer = Einfuegen("insert into Arbeitshilfen (Anzeigename, Dateiname, [Index], ID_Orginal, Prozess, ID_Edit) values ('DS Historie', 'ds_hist.docx', '1', 0, 'DS', 0)")
        Dim version = Sub(hoch As Integer, tief As Integer, daten As Byte())
                          Abfrage("insert into Arbeitshilfen_historie (ID_ARBEITSHILFE, Daten, Anzeigename, VersionUp, VersionLo, [Erstellt am], gesperrt) values (@p0, @p1, 'DS Historie', @p2, @p3, '2024-02-03', 0)", papier, daten, hoch, tief)
                      End Sub
        ' Inserted out of order. The list must sort by version number, so 1.10 comes after 1.2,
        ' whereas a text sort would put it before.
        version(1, 2, {12})
        version(2, 0, {20, 0, 255})
        version(1, 10, {110})
        version(1, 0, {10})
        ' A row of another paper, without bytes, that the history of this paper must not show.
        Abfrage("insert into Arbeitshilfen_historie (ID_ARBEITSHILFE, Anzeigename, VersionUp, VersionLo, gesperrt) values (@p0, 'DS fremd', 9, 9, 0)", papier + 100000)

        Using historie As New frmHistorie(papier)
            Dim zeilen = historie.IxleRenDataSet1.Arbeitshilfen_historie
            Assert.Equal(4, historie.GridViewHistorie.RowCount)
            ' Newest first: 2.0, then 1.10, 1.2 and 1.0.
            Assert.Equal({"2.0", "1.10", "1.2", "1.0"}, zeilen.Select(Function(z) CStr(z("Version"))))
            Assert.Equal(New Byte() {20, 0, 255}, zeilen(0).Daten)
            Assert.Equal(New Date(2024, 2, 3), zeilen(0).Erstellt_am)
            ' The window title is "HISTORIE - " followed by the paper's Anzeigename.
            Assert.Equal("HISTORIE - DS Historie", historie.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Ablage_AnhangWirdAlsLokaleDateiMitSeinenBytesGeladen()
        Dim papier As Integer = Einfuegen("insert into Arbeitshilfen (Anzeigename, Dateiname, [Index], ID_Orginal, Prozess, ID_Edit) values ('DS Ablage', 'ds_ablage.docx', '1', 0, 'DS', 0)")
        ' A fixed seed makes the 1050 bytes the same on every run.
        Dim daten(1049) As Byte
        Call New Random(11).NextBytes(daten)
        Dim anhang As Integer = Einfuegen("insert into Arbeitshilfen_Ablage (Daten, ID_Arbeitshilfen, Anzeigename, Dateiname) values (@p0, @p1, 'DS Anhang', 'ds_anhang.docx')", daten, papier)
        ' An attachment without a Daten value, to check the empty-file case.
        Dim leer As Integer = Einfuegen("insert into Arbeitshilfen_Ablage (ID_Arbeitshilfen, Anzeigename, Dateiname) values (@p0, 'DS leer', 'ds_leer.docx')", papier)

        Using meldungen As New Meldungen
            ' Constructing an Ablage loads the row and writes its bytes to a local file. The
            ' file's name ends in "_" followed by the stored Dateiname.
            Dim ablage As New Ablage(anhang, "admin", True)
            Try
                Assert.Equal("ds_anhang.docx", ablage.Dateiname)
                Assert.Equal("DS Anhang", ablage.Anzeigename)
                Assert.Equal(papier, ablage.ID_Arbeitshilfen)
                Assert.EndsWith("_ds_anhang.docx", ablage.Dateipfad)
                Assert.Equal(daten, File.ReadAllBytes(ablage.Dateipfad))
            Finally
                ' Deleted in Finally, so a failed check does not leave the local copy behind.
                File.Delete(ablage.Dateipfad)
            End Try

            ' Without bytes the local file is empty.
            Dim ohneDaten As New Ablage(leer, "admin", True)
            Try
                Assert.Empty(File.ReadAllBytes(ohneDaten.Dateipfad))
            Finally
                File.Delete(ohneDaten.Dateipfad)
            End Try
            ' Neither load, including the one without bytes, may raise a message.
            Assert.Empty(meldungen.Texte)
        End Using
    End Sub
End Class
