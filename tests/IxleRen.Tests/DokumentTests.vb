Imports System.Windows.Forms
Imports IxleRen
Imports Pkg = DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing
Imports Native = DevExpress.XtraRichEdit.API.Native

''' <summary>
''' Dokumente: ein Arbeitspapier in FrmWord bearbeiten und speichern, schreibgeschützt öffnen,
''' Kontrollkästchen und Tabellen lesen, Export, Volltextsuche, Excel-Papiere und nicht lesbare Formate.
''' </summary>
Public Class DokumentTests
    Implements IDisposable

    Private ReadOnly _admin As New Benutzer
    ''' <summary>
    ''' Eight hex characters from a fresh GUID (the "N" format has no hyphens). They are added to
    ''' titles, texts and comments so each test finds its own rows and files in the shared database
    ''' and the application-data folder.
    ''' </summary>
    Private ReadOnly _kennung As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    ''' <summary>
    ''' Runs before each test, since xUnit creates a new instance per test. It sets the global
    ''' logged-in user and unit 1 on frmStart, and it creates the open-Word list if it is missing,
    ''' because tests later read Start.myOpenWord.Last().
    ''' </summary>
    Public Sub New()
        _admin.ladeBenutzer(1, "admin")
        frmStart.angemeldeterBenutzer = _admin
        frmStart.angemeldeteEinheit = New Einheit(1)
        If Start.myOpenWord Is Nothing Then Start.myOpenWord = New List(Of FrmWord)
    End Sub

    ''' <summary>
    ''' After each test, closes any Word or Excel window still open inside a Meldungen scope. It
    ''' then logs the admin off and clears the globals, so the next test starts only from the
    ''' constructor's state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Using New Meldungen
            ' ToList copies the matches first, because closing a form removes it from
            ' Application.OpenForms, and changing that collection while enumerating it throws.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is FrmWord OrElse TypeOf x Is FrmExcel).ToList()
                f.Close()
            Next
        End Using
        _admin.abmelden()
        frmStart.angemeldeterBenutzer = Nothing
        frmStart.angemeldeteEinheit = Nothing
    End Sub

    ''' <summary>Das Hauptfenster (Standardinstanz); seine Liste hält die offenen Word-Fenster.</summary>
    Private Shared ReadOnly Property Start As frmStart
        Get
            Return IxleRen.My.MyProject.Forms.frmStart
        End Get
    End Property

    ''' <summary>Ein .docx mit einer Textzeile, Kontrollkästchen (Name, gesetzt) und einer Tabelle.</summary>
    Friend Shared Function Docx(text As String, kaesten As (Name As String, Gesetzt As Boolean)(), Optional tabelle As String(,) = Nothing) As Byte()
        ' The first paragraph holds the marker text that the tests later look for in the editor,
        ' the export, the full-text column and the search rebuild.
        Dim body As New W.Body(New W.Paragraph(New W.Run(New W.Text(text))))
        For Each k In kaesten
            ' Each box is a legacy form field. Its FormFieldData carries the name that Kasten
            ' looks up and the default state that the tests set and read back.
            Dim daten As New W.FormFieldData(New W.FormFieldName With {.Val = k.Name}, New W.CheckBox(New W.DefaultCheckBoxFormFieldState With {.Val = k.Gesetzt}))
            ' A legacy field is a begin char carrying the data, the FORMCHECKBOX field code, then
            ' an end char. The last run only adds the name as visible text after the box.
            body.Append(New W.Paragraph(New W.Run(New W.FieldChar(daten) With {.FieldCharType = W.FieldCharValues.Begin}),
                                        New W.Run(New W.FieldCode(" FORMCHECKBOX ")),
                                        New W.Run(New W.FieldChar With {.FieldCharType = W.FieldCharValues.End}),
                                        New W.Run(New W.Text(" " & k.Name))))
        Next
        ' tabelle is indexed (row, column), so {{"Name:", "x"}} gives one row of two cells.
        ' GetUpperBound(0) is the last row index and GetUpperBound(1) the last column index.
        If tabelle IsNot Nothing Then
            Dim t As New W.Table()
            For z As Integer = 0 To tabelle.GetUpperBound(0)
                Dim zeile As New W.TableRow()
                For s As Integer = 0 To tabelle.GetUpperBound(1)
                    zeile.Append(New W.TableCell(New W.Paragraph(New W.Run(New W.Text(tabelle(z, s))))))
                Next
                t.Append(zeile)
            Next
            ' An empty paragraph follows the table, so the body does not end directly on the table
            ' before the section properties.
            body.Append(t, New W.Paragraph())
        End If
        body.Append(New W.SectionProperties())
        Using ms As New MemoryStream
            ' The package is only fully written to the stream when this document is disposed.
            ' ToArray must therefore come after the inner Using, or the bytes would be incomplete.
            Using d = Pkg.WordprocessingDocument.Create(ms, DocumentFormat.OpenXml.WordprocessingDocumentType.Document)
                d.AddMainDocumentPart().Document = New W.Document(body)
            End Using
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>Ein Arbeitspapier der Einheit 1, das der Administrator bearbeitet (Version 2.5).</summary>
    Private Function NeuesPapier(daten As Byte(), endung As String, Optional art As Integer = 0, Optional freigegeben As Boolean = False, Optional parent As Integer = 0) As Integer
        ' Random value stored as ID_Orginal, drawn from 1,000,000 up to 1,999,999,999 because Next
        ' excludes its upper bound. The same number links the UserBearbeiter row below to this
        ' paper.
        Dim original As Integer = New Random().Next(1000000, 2000000000)
        ' Parameters bind by position: @p0 data, @p1 display name (reused for Dateiname and
        ' Sortierung), @p2 Art, @p3 extension, @p4 released flag, @p5 parent, @p6 original.
        ' VersionUp 2 and VersionLo 5 give the "2.5" the export test expects. SCOPE_IDENTITY
        ' returns the new row ID.
        Dim id As Integer = CInt(Abfrage("insert into Arbeitshilfen (Daten, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, VersionUp, VersionLo, Kommentar, [Erstellt am], [Erstellt von], istFreigegeben, ParentIDRef, ID_Orginal, einheit_ID, Intervall, ID_Edit, Sortierung) " &
                                         "values (@p0, @p1, @p2, @p1, '1.1', @p3, getdate(), 2, 5, '', getdate(), 'admin', @p4, @p5, @p6, 1, 3, 0, @p1); select SCOPE_IDENTITY()",
                                         daten, "Papier " & _kennung, art, endung, freigegeben, parent, original))
        ' The admin is made an editor through ID_Orginal, not through the row ID that the function
        ' returns.
        Abfrage("insert into UserBearbeiter (Benutzer_ID, AH_ID) values (1, @p0)", original)
        Return id
    End Function

    Private Shared Function Daten(id As Integer) As Byte()
        ' Reads the stored bytes straight from the table, so the assertions compare what was
        ' actually persisted rather than what the program holds in memory.
        Return CType(Abfrage("select Daten from Arbeitshilfen where ID = @p0", id), Byte())
    End Function

    ''' <summary>Das Dokument, wie der Editor es liest.</summary>
    Private Shared Function Lesen(bytes As Byte()) As Native.Document
        ' A fresh RichEditControl loads the bytes as OpenXml, so the result matches how the editor
        ' interprets the file. Only its Document is returned.
        Dim r As New DevExpress.XtraRichEdit.RichEditControl
        r.LoadDocument(New MemoryStream(bytes), DevExpress.XtraRichEdit.DocumentFormat.OpenXml)
        Return r.Document
    End Function

    Private Shared Function Kasten(doc As Native.Document, name As String) As Native.CheckBox
        ' Cast throws if any form field is not a checkbox, and Single throws unless exactly one
        ' checkbox has the name. Documents built by Docx contain only checkboxes.
        Return doc.FormFields.Cast(Of Native.CheckBox)().Single(Function(k) k.Name = name)
    End Function

    ''' <summary>Führt die Aktion aus, sobald ein Fenster der Art T offen ist (für modale Dialoge).</summary>
    Private Shared Sub BeiDialog(Of T As Form)(aktion As Action(Of T))
        ' A Windows Forms timer ticks on the UI message loop, which keeps running while a modal
        ' dialog is shown. The action can therefore reach the dialog that the code under test
        ' opened. Call this before the step that opens the dialog.
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 ' Only a visible form counts, so a dialog that is created but not
                                 ' yet shown is skipped until a later tick.
                                 Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                 If f Is Nothing Then Return
                                 ' The timer is disposed before the action runs, so a later tick
                                 ' cannot run the action a second time. If no such form ever
                                 ' appears, it keeps ticking.
                                 uhr.Dispose()
                                 aktion(f)
                             End Sub
        uhr.Start()
    End Sub

    ''' <summary>
    ''' Loads the workplace list without a filter and then selects the paper. setzeFokus must return
    ''' True, so a paper missing from the list fails the test here.
    ''' </summary>
    Private Function Arbeitsplatz(id As Integer) As UCTCMSArbeitsplatz
        Dim uc As New UCTCMSArbeitsplatz
        ' Loading the list may report other papers' faults; they are not this test's concern.
        Using New Meldungen
            uc.Filter_kein()
        End Using
        Assert.True(uc.setzeFokus(id))
        Return uc
    End Function

    <Fact>
    Public Sub Arbeitspapier_BearbeitenUndSpeichern_StehtGeaendertMitNeuerVersionInDerDatenbank()
        ' A one-row table that starts with "Name:" names no external contact and does not stop the save.
        Dim id As Integer = NeuesPapier(Docx("Prüfschritt " & _kennung, {("GARRIBEX_ZF_J", False), ("GARRIBEX_ZF_N", True)}, {{"Name:", "Muster GmbH"}}), ".docx")
        Dim uc As UCTCMSArbeitsplatz = Arbeitsplatz(id)
        Using New Meldungen
            uc.APBearbeiten()
        End Using
        ' The editor just opened is taken as the last entry of the list that the constructor
        ' guarantees exists.
        Dim word As FrmWord = Start.myOpenWord.Last()
        Assert.Contains("Prüfschritt " & _kennung, word.RichEditControl1.Document.GetText(word.RichEditControl1.Document.Range))
        ' Opening for editing leaves exactly one lock row for user 1.
        Assert.Equal(1, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0 and ID_Benutzer = 1", id)))

        ' Cancelling the question about unsaved changes keeps the window open and the paper locked.
        word.RichEditControl1.Modified = True
        Using m As New Meldungen(DialogResult.Cancel)
            word.Close()
            Assert.Contains(m.Texte, Function(t) t.Contains("ohne Änderungen"))
        End Using
        Assert.Contains(word, Start.myOpenWord)
        Assert.Equal(1, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0 and ID_Benutzer = 1", id)))

        ' A file that can't be written stops the save with a message.
        Dim pfad As String = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "*Papier " & _kennung & ".docx").Single()
        File.Delete(pfad)
        Directory.CreateDirectory(pfad)
        Using m As New Meldungen
            word.FileSaveItem1.PerformClick()
            Assert.Contains(m.Texte, Function(t) t.Contains("Code 670"))
        End Using
        ' The directory is removed so the next save can write the file again.
        Directory.Delete(pfad)

        ' A changed checkbox gives the save a visible difference to check in the stored bytes
        ' afterwards.
        Kasten(word.RichEditControl1.Document, "GARRIBEX_ZF_J").DefaultState = True
        ' Registered before the click, because the save opens FrmSave modally and the click
        ' returns only after that dialog closes. The comment typed here is checked in the database
        ' below.
        BeiDialog(Of FrmSave)(Sub(f)
                                  f.MemoEditKommentar.Text = "geändert " & _kennung
                                  f.BtnSpeichern.PerformClick()
                              End Sub)
        Using m As New Meldungen
            word.FileSaveItem1.PerformClick()
            Assert.DoesNotContain(m.Texte, Function(t) t.Contains("Code AH"))
        End Using

        Dim gespeichert As Byte() = Daten(id)
        Assert.True(Kasten(Lesen(gespeichert), "GARRIBEX_ZF_J").DefaultState)
        Assert.Equal("geändert " & _kennung, CStr(Abfrage("select Kommentar from Arbeitshilfen where ID = @p0", id)))
        Assert.Equal("admin", CStr(Abfrage("select [letzteAenderung von] from Arbeitshilfen where ID = @p0", id)))
        ' The last-change time must fall between two minutes before and one minute after the local
        ' time.
        Assert.InRange(CDate(Abfrage("select [letzteAenderung am] from Arbeitshilfen where ID = @p0", id)), Now.AddMinutes(-2), Now.AddMinutes(1))
        ' The resumption date must lie six months ahead, in a window from two minutes before that
        ' point up to it.
        Assert.InRange(CDate(Abfrage("select [Wiederaufnahme am] from Arbeitshilfen where ID = @p0", id)), Now.AddMonths(6).AddMinutes(-2), Now.AddMonths(6))
        ' InhaltSuche keeps the document text for the full-text search, so the marker text must be
        ' found there.
        Assert.Contains("Prüfschritt " & _kennung, CStr(Abfrage("select InhaltSuche from Arbeitshilfen where ID = @p0", id)))
        ' The saved version is also the new history entry.
        Assert.Equal(gespeichert, CType(Abfrage("select Daten from Arbeitshilfen_historie where ID_ARBEITSHILFE = @p0", id), Byte()))
        ' The workplace list shows the saved paper.
        Assert.Equal("geändert " & _kennung, uc.IxleRenDataSet1.View_TreeviewArbeitsplatz.Select("ID = " & id).Single()("Kommentar"))

        ' After a successful save, closing asks no question, removes the window from the list and
        ' deletes every lock row for the paper.
        Using m As New Meldungen
            word.Close()
            Assert.DoesNotContain(m.Texte, Function(t) t.Contains("ohne Änderungen"))
        End Using
        Assert.DoesNotContain(word, Start.myOpenWord)
        Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0", id)))
    End Sub

    <Fact>
    Public Sub Arbeitspapier_VonAnderemBenutzerGesperrt_OeffnetSchreibgeschuetztUndSpeichertNicht()
        Dim original As Byte() = Docx("Gesperrt " & _kennung, {("GARRIBEX_PE_J", False)})
        Dim id As Integer = NeuesPapier(original, ".docx")
        ' A lock row for user 999 makes the paper appear held by someone else when the admin opens
        ' it.
        Abfrage("insert into Arbeitshilfen_InBearbeitung (ID_Benutzer, ID_Arbeitshilfe, opendate, checkdate) values (999, @p0, getdate(), getdate())", id)
        Dim uc As UCTCMSArbeitsplatz = Arbeitsplatz(id)
        ' The scope answers Yes, so the paper opens read-only instead of not at all.
        Using m As New Meldungen(DialogResult.Yes)
            uc.APBearbeiten()
            Assert.Contains(m.Texte, Function(t) t.Contains("Schreibgeschützt öffnen?"))
        End Using
        Dim word As FrmWord = Application.OpenForms.OfType(Of FrmWord)().Last()
        Assert.Contains("Gesperrt " & _kennung, word.RichEditControl1.Document.GetText(word.RichEditControl1.Document.Range))
        ' No ribbon, so no save command; a change is dropped on closing without a question.
        Assert.False(word.RibbonControl1.Visible)
        Assert.True(word.RichEditControl1.ReadOnly)
        Kasten(word.RichEditControl1.Document, "GARRIBEX_PE_J").DefaultState = True
        Using m As New Meldungen
            word.Close()
            Assert.Empty(m.Texte)
        End Using
        ' Unchanged bytes, no history row and the other user's untouched lock together show that
        ' closing the read-only window saved nothing.
        Assert.Equal(original, Daten(id))
        Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_historie where ID_ARBEITSHILFE = @p0", id)))
        Assert.Equal(1, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0 and ID_Benutzer = 999", id)))
    End Sub

    <Fact>
    Public Sub Regelung_KontrollkaestchenUndTabelleGehenInAnlageA()
        ' The random number links two rows: it is the Anlage A row's RefParentID and the paper's
        ' ParentIDRef.
        Dim parent As Integer = New Random().Next(1000000, 2000000000)
        Dim anlageA As Integer = CInt(Abfrage("insert into TreeViewIxleRenAnlageA (Titel, RefParentID) values (@p0, @p1); select SCOPE_IDENTITY()", _kennung, parent))
        Dim id As Integer = NeuesPapier(Docx("Regelung " & _kennung,
                                             {("GARRIBEX_Intern", True), ("GARRIBEX_extern", False), ("GARRIBEX_details", True), ("ohne Namen", True)},
                                             {{"Name:", "Muster GmbH"}, {"Ansprechpartner:", "Frau Beispiel"}}),
                                        ".docx", art:=1, freigegeben:=True, parent:=parent)
        ' The creator is set to a different name, so the last assertion can show that the save
        ' does not overwrite it.
        Abfrage("update Arbeitshilfen set [Erstellt von] = 'xyz' where ID = @p0", id)
        Dim ah As New Arbeitshilfe(id, _admin)
        ah.LetzteAenderungAM = Date.Now
        ah.LetzteAenderungVON = ah.GeöffnetVon
        Using m As New Meldungen
            ' The save must run without any message. Afterwards the assertions read the checkbox
            ' states from the paper and check the intern/extern flags, the "Name:" and
            ' "Ansprechpartner:" cell values and the paper ID in the linked Anlage A row.
            ah.UpdateDocinArbeitshilfen_ohne_Arbeitshilfe()
            Assert.Empty(m.Texte)
        End Using
        Assert.True(ah.GARRIBEX_intern)
        Assert.False(ah.GARRIBEX_extern)
        Assert.True(ah.GARRIBEX_details)
        Assert.True(CBool(Abfrage("select AufgabenerfüllungIntern from TreeViewIxleRenAnlageA where ID = @p0", anlageA)))
        Assert.False(CBool(Abfrage("select AufgabenerfüllungExtern from TreeViewIxleRenAnlageA where ID = @p0", anlageA)))
        Assert.Equal("Muster GmbH", CStr(Abfrage("select AufgabenerfüllungExternName from TreeViewIxleRenAnlageA where ID = @p0", anlageA)))
        Assert.Equal("Frau Beispiel", CStr(Abfrage("select AufgabenerfüllungExternAnsprechpartner from TreeViewIxleRenAnlageA where ID = @p0", anlageA)))
        Assert.Equal(id, CInt(Abfrage("select ArbeitshilfeID from TreeViewIxleRenAnlageA where ID = @p0", anlageA)))
        ' Saving by another user keeps the creator.
        Assert.Equal("xyz", CStr(Abfrage("select [Erstellt von] from Arbeitshilfen where ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Export_StempeltDieKopieMitBenutzerUndVersion()
        ' An empty checkbox array gives a document with only the text line.
        Dim id As Integer = NeuesPapier(Docx("Export " & _kennung, {}), ".docx")
        Dim uc As UCTCMSArbeitsplatz = Arbeitsplatz(id)
        Dim ziel As String = Path.Combine(Path.GetTempPath(), "export_" & _kennung & ".docx")
        Using m As New Meldungen
            ' DateiExportieren returns True on success, and the Meldungen scope must stay empty.
            Assert.True(uc.DateiExportieren(New Arbeitshilfe(id, _admin), ziel))
            Assert.Empty(m.Texte)
        End Using
        Using d = Pkg.WordprocessingDocument.Open(ziel, False)
            Assert.Contains("Export " & _kennung, d.MainDocumentPart.Document.Body.InnerText)
            ' Maps custom property names to their text. ToDictionary throws if a name occurs
            ' twice, so each property must be present once.
            Dim eigenschaften = d.CustomFilePropertiesPart.Properties.Elements(Of DocumentFormat.OpenXml.CustomProperties.CustomDocumentProperty)().ToDictionary(Function(p) p.Name.Value, Function(p) p.InnerText)
            Assert.Equal("admin", eigenschaften("Exportiert von"))
            Assert.Equal("GARRIBEX", eigenschaften("Modul"))
            ' "2.5" comes from VersionUp 2 and VersionLo 5 set in NeuesPapier.
            Assert.Equal("2.5", eigenschaften("AP Version"))
            Assert.Equal("Papier " & _kennung, d.PackageProperties.Title)
        End Using
        File.Delete(ziel)
    End Sub

    <Fact>
    Public Sub Volltextsuche_NeuAufbauen_SpeichertDenTextJedesPapiers()
        Dim erstes As Integer = NeuesPapier(Docx("Größenprüfung " & _kennung, {}), ".docx")
        Dim zweites As Integer = NeuesPapier(Docx("Übersicht " & _kennung, {}), ".docx")
        ' Both papers get placeholder search text first, so the assertions below show that the
        ' rebuild overwrote it.
        Abfrage("update Arbeitshilfen set InhaltSuche = 'alt' where ID in (@p0, @p1)", erstes, zweites)
        Using hauptfenster As New frmStart
            Using New Meldungen
                ' Clicking the server button on a fresh main window rebuilds InhaltSuche. The
                ' window is disposed when the Using ends.
                hauptfenster.BarButtonItemServer.PerformClick()
            End Using
        End Using
        Assert.Contains("Größenprüfung " & _kennung, CStr(Abfrage("select InhaltSuche from Arbeitshilfen where ID = @p0", erstes)))
        Assert.Contains("Übersicht " & _kennung, CStr(Abfrage("select InhaltSuche from Arbeitshilfen where ID = @p0", zweites)))
    End Sub

    <Fact>
    Public Sub Excel_OeffnenUndSpeichern_BleibtUnveraendert()
        Dim mappe As Byte()
        Using ms As New MemoryStream
            ' A minimal workbook with an empty Sheets collection, written to the stream when the
            ' document is disposed.
            Using d = Pkg.SpreadsheetDocument.Create(ms, DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
                Dim wb = d.AddWorkbookPart()
                wb.Workbook = New DocumentFormat.OpenXml.Spreadsheet.Workbook(New DocumentFormat.OpenXml.Spreadsheet.Sheets())
            End Using
            mappe = ms.ToArray()
        End Using
        Dim id As Integer = NeuesPapier(mappe, ".xlsx")
        Dim ah As New Arbeitshilfe(id, _admin)
        Dim excel As New FrmExcel(ah, False)
        excel.Show()
        ' The save dialog is confirmed without a comment as soon as it appears.
        BeiDialog(Of FrmSave)(Sub(f) f.BtnSpeichern.PerformClick())
        Using m As New Meldungen
            excel.BtnSpeichern.PerformClick()
            Assert.Empty(m.Texte)
        End Using
        ' The working file, the stored data and the history entry must all equal the original
        ' bytes, so opening and saving left the workbook byte-for-byte unchanged.
        Assert.Equal(mappe, File.ReadAllBytes(ah.DateiPfad))
        Assert.Equal(mappe, Daten(id))
        Assert.Equal(mappe, CType(Abfrage("select Daten from Arbeitshilfen_historie where ID_ARBEITSHILFE = @p0", id), Byte()))
        excel.Close()
    End Sub

    <Fact>
    Public Sub BinaeresDoc_EndetInDerFehlerbehandlungOhneAbsturz()
        ' A 1024-byte buffer in which only the first eight bytes are set; the other 1016 stay
        ' zero.
        Dim ole(1023) As Byte
        Array.Copy(New Byte() {&HD0, &HCF, &H11, &HE0, &HA1, &HB1, &H1A, &HE1}, ole, 8)
        Dim id As Integer = NeuesPapier(ole, ".doc")
        Dim uc As UCTCMSArbeitsplatz = Arbeitsplatz(id)
        ' The export reads the file as .doc, which the stand-in refuses: the program reports it.
        Using m As New Meldungen
            ' The export returns False and reports a message containing "AP412" instead of
            ' throwing.
            Assert.False(uc.DateiExportieren(New Arbeitshilfe(id, _admin), Path.Combine(Path.GetTempPath(), "export_" & _kennung & ".doc")))
            Assert.Contains(m.Texte, Function(t) t.Contains("AP412"))
        End Using
        ' The editor loads it as .docx, which imports nothing: the window opens empty and closes unchanged.
        Using m As New Meldungen
            uc.APBearbeiten()
            Dim word As FrmWord = Start.myOpenWord.Last()
            ' The editor shows no text, and no WaitForm1 is left open after the load.
            Assert.Equal("", word.RichEditControl1.Document.GetText(word.RichEditControl1.Document.Range))
            Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
            word.Close()
            Assert.DoesNotContain(m.Texte, Function(t) t.Contains("ohne Änderungen"))
        End Using
        ' Opening and closing the empty editor must leave the stored bytes exactly as inserted.
        Assert.Equal(ole, Daten(id))
    End Sub
End Class
