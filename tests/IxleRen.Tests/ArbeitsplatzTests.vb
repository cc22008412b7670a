Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports IxleRen

''' <summary>
''' The workplace of frmStart (lists, filters, editing, release, row edit, history, export,
''' attachments), the overview with its export, the template import and the dashboard, driven
''' through the main window's buttons as admin in an Einheit of the test's own.
''' </summary>
Public Class ArbeitsplatzTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the IDs of every Einheit made by NeueEinheit, so Dispose can remove admin's
    ''' memberships.
    ''' </summary>
    Private ReadOnly _einheiten As New List(Of Integer)
    ''' <summary>
    ''' Six hex digits per instance go into the names of the Einheiten, the files and the papers.
    ''' </summary>
    Private ReadOnly _kennung As String = Guid.NewGuid().ToString("N").Substring(0, 6)

#Region "Umgebung"
    ''' <summary>
    ''' The main window (default instance), shown and logged in as admin in Einheit einheitID
    ''' through its login button and frmLogin.
    ''' </summary>
    Private Function Hauptfenster(einheitID As Integer) As frmStart
        ' This is the default instance from My.Forms, so every test shares one main window and its
        ' state. The window is shown only once.
        Dim f As frmStart = IxleRen.My.MyProject.Forms.frmStart
        If Not f.Visible Then
            ' Any message raised when the window first appears is answered with No.
            Using New Meldungen(DialogResult.No)
                f.Show()
                Application.DoEvents()
            End Using
        End If
        ' Logs in again unless user 1 is already logged in to this Einheit and the login button is
        ' hidden (Never).
        If frmStart.angemeldeterBenutzer Is Nothing OrElse frmStart.angemeldeteEinheit Is Nothing OrElse
                frmStart.angemeldeterBenutzer.BenutzerID <> 1 OrElse frmStart.angemeldeteEinheit.ID <> einheitID OrElse
                f.BarButtonItemLogin.Visibility <> DevExpress.XtraBars.BarItemVisibility.Never Then
            Using New Meldungen
                ' Clicks the login button, and the timer in Bedienen fills in the modal frmLogin
                ' and submits it.
                Bedienen(Sub() f.BarButtonItemLogin.PerformClick(),
                         Schritt(Of frmLogin)(Sub(login)
                                                  login.LookUpEditBenutzer.EditValue = 1
                                                  login.LookUpEditEinheit.EditValue = einheitID
                                                  login.TextEditPasswort.Text = "admin"
                                                  login.BtnAnmelden.PerformClick()
                                              End Sub))
            End Using
        End If
        ' After the login, the shared Einheit must be the requested one.
        Assert.Equal(einheitID, frmStart.angemeldeteEinheit.ID)
        Return f
    End Function

    Private Shared Function Arbeitsplatz(f As frmStart) As UCTCMSArbeitsplatz
        ' Single throws unless the panel holds exactly one UCTCMSArbeitsplatz.
        Return f.PanelControl1.Controls.OfType(Of UCTCMSArbeitsplatz)().Single()
    End Function

    ''' <summary>
    ''' Runs ausloeser (which shows modal dialogs) while a timer does each step once, in order, on the
    ''' first shown form its step is for.
    ''' </summary>
    Private Shared Sub Bedienen(ausloeser As Action, ParamArray schritte() As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
        ' Index of the next step. Steps run strictly in order, and at most one starts per tick.
        Dim naechster As Integer = 0
        ' After 20 seconds, open modal forms are closed.
        Dim frist As Date = Now.AddSeconds(20)
        ' A Windows Forms Timer ticks on the UI thread, including inside the message loop of a
        ' ShowDialog that ausloeser is blocked in. That is how the steps reach the dialogs.
        Using uhr As New Timer With {.Interval = 50}
            AddHandler uhr.Tick, Sub()
                                     ' Once all steps have run, the ticks do nothing more.
                                     If naechster >= schritte.Length Then Exit Sub
                                     ' A dialog that no step answers is closed after a while, so the test fails instead of hanging.
                                     If Now > frist Then
                                         ' ToList takes a copy because closing forms changes
                                         ' Application.OpenForms during the loop.
                                         For Each form As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                             form.Close()
                                         Next
                                     End If
                                     ' The current step goes to the first visible open form its
                                     ' predicate accepts.
                                     For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If form.Visible AndAlso schritte(naechster).Key(form) Then
                                             Dim schritt = schritte(naechster)
                                             ' The index moves on before the action runs, so later
                                             ' ticks wait for the next step's form instead of
                                             ' running this step again.
                                             naechster += 1
                                             ' After the tick, so a step that opens a further dialog leaves the timer running.
                                             form.BeginInvoke(schritt.Value, form)
                                             Exit For
                                         End If
                                     Next
                                 End Sub
            ' The timer starts before ausloeser, so it is already ticking when the first dialog
            ' blocks.
            uhr.Start()
            ausloeser()
        End Using
        ' Every step must have run by the time ausloeser returns. A dialog closed by the deadline
        ' leaves steps unrun and fails here.
        Assert.Equal(schritte.Length, naechster)
    End Sub

    ''' <summary>
    ''' The predicate needs a form of type T and, if bereit is given, bereit returning True.
    ''' VorlageEinspielen uses bereit to wait until the path field is filled.
    ''' </summary>
    Private Shared Function Schritt(Of T As Form)(aktion As Action(Of T), Optional bereit As Func(Of T, Boolean) = Nothing) As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))
        Return New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) TypeOf f Is T AndAlso (bereit Is Nothing OrElse bereit(DirectCast(f, T))), Sub(f) aktion(DirectCast(f, T)))
    End Function

    ''' <summary>
    ''' Answers Mono's open or save file dialog with pfad: types it as the file name and clicks its
    ''' open/save button.
    ''' </summary>
    Private Shared Function DateiDialog(pfad As String) As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))
        ' The predicate matches on the type name alone, so any form named DialogForm is treated as
        ' the file dialog. Its owner field leads to the FileDialog.
        Const privat As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Return New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) f.GetType().Name = "DialogForm",
            Sub(f)
                Dim dialog As Object = f.GetType().GetField("owner", privat).GetValue(f)
                ' The path is typed into the file name box and the open/save button is clicked,
                ' the same route a user's entry takes.
                DirectCast(GetType(FileDialog).GetField("fileNameComboBox", privat).GetValue(dialog), ComboBox).Text = pfad
                DirectCast(GetType(FileDialog).GetField("openSaveButton", privat).GetValue(dialog), Button).PerformClick()
            End Sub)
    End Function

    Private Function NeueEinheit() As Integer
        ' Nr 99 with the name "ZZ Arbeitsplatz " plus the identifier, which is the name the
        ' overview's title shows.
        Dim id As Integer = CInt(Abfrage("insert into Einheit (Nr, Name) values (99, @p0); select SCOPE_IDENTITY()", "ZZ Arbeitsplatz " & _kennung))
        ' Making user 1 a member is what lets the login choose this Einheit.
        Abfrage("insert into UserEinheit (user_id, einheit_id) values (1, @p0)", id)
        _einheiten.Add(id)
        Return id
    End Function

    Private Shared Function WordDatei(text As String) As Byte()
        ' The plain text is loaded into a RichEditControl and saved as OpenXml, which gives the
        ' bytes of a .docx.
        Using rich As New DevExpress.XtraRichEdit.RichEditControl, roh As New MemoryStream(System.Text.Encoding.UTF8.GetBytes(text)), ziel As New MemoryStream
            rich.LoadDocument(roh, DevExpress.XtraRichEdit.DocumentFormat.PlainText)
            rich.Document.SaveDocument(ziel, DevExpress.XtraRichEdit.DocumentFormat.OpenXml)
            Return ziel.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Reads a .docx back to its plain text.
    ''' </summary>
    Private Shared Function WordText(pfad As String) As String
        Using rich As New DevExpress.XtraRichEdit.RichEditControl
            rich.LoadDocument(pfad, DevExpress.XtraRichEdit.DocumentFormat.OpenXml)
            Return rich.Document.GetText(rich.Document.Range)
        End Using
    End Function

    ''' <summary>
    ''' A work paper of the Einheit as the import makes it (a template file and its working copy),
    ''' edited by admin. Returns its ID in [Arbeitshilfen].
    ''' </summary>
    Private Function NeuesArbeitspapier(einheit As Integer, anzeigename As String, Optional freigegeben As Boolean = False,
            Optional kontrolleAm As Date? = Nothing, Optional wiederaufnahmeAm As Date? = Nothing, Optional bearbeiter As Boolean = True,
            Optional kontrolle As Boolean = False, Optional endung As String = ".docx") As Integer
        ' Every paper of one instance shares the file name AP_ plus the identifier, but each gets
        ' its own TreeviewDateien row.
        Dim datei As String = "AP_" & _kennung
        ' The TreeviewDateien ID becomes ID_Orginal (@p9). UserBearbeiter and UserKontrolle point
        ' to this ID, not to the Arbeitshilfen ID.
        Dim original As Integer = CInt(Abfrage("insert into TreeviewDateien (Dateiname, Endung, Art, Prozess) values (@p0, @p1, 0, 'Test'); select SCOPE_IDENTITY()", datei, endung))
        ' A date is stored with "admin" as the "von" only when it is given; otherwise both values
        ' are Nothing. Anzeigename also fills Sortierung, because @p1 is used twice.
        Dim id As Integer = CInt(Abfrage("insert into Arbeitshilfen (Daten, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, VersionUp, VersionLo, Kommentar, [Erstellt am], [Erstellt von], " &
            "[Wiederaufnahme am], [Wiederaufnahme von], [Kontrolle am], [Kontrolle von], istFreigegeben, ParentIDRef, ID_Orginal, Prozess, ID_Edit, Sortierung, einheit_ID, Intervall) " &
            "values (@p0, @p1, 0, @p2, '1.1', @p3, getdate(), 1, 0, '', getdate(), 'admin', @p4, @p5, @p6, @p7, @p8, 0, @p9, 'Test', 0, @p1, @p10, 3); select SCOPE_IDENTITY()",
            WordDatei("Inhalt von " & anzeigename), anzeigename, datei, endung,
            If(wiederaufnahmeAm.HasValue, CObj(wiederaufnahmeAm.Value), Nothing), If(wiederaufnahmeAm.HasValue, "admin", Nothing),
            If(kontrolleAm.HasValue, CObj(kontrolleAm.Value), Nothing), If(kontrolleAm.HasValue, "admin", Nothing),
            freigegeben, original, einheit))
        ' By default admin becomes the editor. kontrolle adds admin as the controller as well.
        If bearbeiter Then Abfrage("insert into UserBearbeiter (Benutzer_ID, AH_ID) values (1, @p0)", original)
        If kontrolle Then Abfrage("insert into UserKontrolle (Benutzer_ID, AH_ID) values (1, @p0)", original)
        Return id
    End Function

    ''' <summary>
    ''' The papers whose display name starts with "71." belong to the process (top tree node) "71. Prozess".
    ''' </summary>
    Private Shared Sub ProzessAnlegen()
        ' The process node is created only once, and its ID is the maximum plus 1, computed in the
        ' same statement.
        If CInt(Abfrage("select count(*) from TreeView where Titel = '71. Prozess'")) = 0 Then
            Abfrage("insert into TreeView (ID, ParentID, Titel) values ((select isnull(max(ID), 0) + 1 from TreeView), 0, '71. Prozess')")
        End If
    End Sub

    Private Shared Function ListenIDs(ansicht As ColumnView) As List(Of Integer)
        ' Returns the IDs in the view's row order, so the assertions also check the order.
        Return Enumerable.Range(0, ansicht.RowCount).Select(Function(z) CInt(ansicht.GetRowCellValue(z, "ID"))).ToList()
    End Function

    Private Shared Sub Fokussieren(ansicht As ColumnView, id As Integer)
        ' An ID that is not listed gives -1 as the focused row handle.
        ansicht.FocusedRowHandle = ListenIDs(ansicht).IndexOf(id)
    End Sub

    Private Shared Sub WordFensterSchliessen()
        ' Any message raised while a window closes is answered with OK.
        Using New Meldungen(DialogResult.OK)
            ' ToList takes a copy because each Close removes the form from OpenForms.
            For Each fenster As FrmWord In Application.OpenForms.OfType(Of FrmWord)().ToList()
                fenster.Close()
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Closes the test's windows, ends admin's session, logs the main window out and takes admin out
    ''' of the test's Einheiten.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        WordFensterSchliessen()
        ' When someone is logged in, the session is ended, the main window is logged out and the
        ' shared fields are cleared, so the next Hauptfenster logs in again.
        If frmStart.angemeldeterBenutzer IsNot Nothing Then
            frmStart.angemeldeterBenutzer.abmelden()
            IxleRen.My.MyProject.Forms.frmStart.BarButtonItemLogout.PerformClick()
            frmStart.angemeldeterBenutzer = Nothing
            frmStart.angemeldeteEinheit = Nothing
        End If
        ' Only admin's memberships are removed. The Einheiten and their papers remain.
        For Each id As Integer In _einheiten
            Abfrage("delete from UserEinheit where user_id = 1 and einheit_id = @p0", id)
        Next
    End Sub
#End Region

    <Fact>
    Public Sub Arbeitsplatz_ListetDiePapiereUndDieDreiFilterZaehlen()
        ProzessAnlegen()
        Dim einheit As Integer = NeueEinheit()
        ' Three papers are admin's in this Einheit. "Fremd" has no editor, and the fifth belongs
        ' to another Einheit, so neither of those two is listed.
        Dim offen As Integer = NeuesArbeitspapier(einheit, "71.1 Offen")
        Dim zurKontrolle As Integer = NeuesArbeitspapier(einheit, "71.2 Freigegeben", freigegeben:=True, kontrolle:=True)
        Dim faellig As Integer = NeuesArbeitspapier(einheit, "71.3 Fällig", wiederaufnahmeAm:=Now.AddDays(-1))
        NeuesArbeitspapier(einheit, "71.4 Fremd", bearbeiter:=False)
        NeuesArbeitspapier(NeueEinheit(), "71.5 Andere Einheit")

        Dim f As frmStart = Hauptfenster(einheit)
        Dim liste As ColumnView = Arbeitsplatz(f).GridViewArbeitsplatz
        f.BarButtonArbeitshilfen.PerformClick()
        Assert.True(f.RibbonPageCategoryArbeitsplatz.Visible)
        Assert.True(Arbeitsplatz(f).Visible)
        ' The captions carry the counts: 3 papers in editing, 1 to control (released, with admin
        ' as controller), and 1 due (its date was yesterday).
        Assert.Equal("Fertige / unfertige AP (3)", f.BarButtonItemBearbeitung.Caption)
        Assert.Equal("Fällige AP zur Kontrolle (1)", f.BarButtonItemKontrolle.Caption)
        Assert.Equal("Fällige AP zur Wiederaufnahme (1)", f.BarButtonItemWiederauflage.Caption)
        Assert.Equal({offen, zurKontrolle, faellig}, ListenIDs(liste))

        ' The filter buttons behave as a group, so pressing one releases the one pressed before.
        f.BarButtonItemKontrolle.PerformClick()
        Assert.True(f.BarButtonItemKontrolle.Down)
        Assert.False(f.BarButtonItemBearbeitung.Down)
        Assert.Equal({zurKontrolle}, ListenIDs(liste))

        f.BarButtonItemWiederauflage.PerformClick()
        Assert.True(f.BarButtonItemWiederauflage.Down)
        Assert.False(f.BarButtonItemKontrolle.Down)
        Assert.Equal({faellig}, ListenIDs(liste))

        ' Going back to Bearbeitung lists all three papers again.
        f.BarButtonItemBearbeitung.PerformClick()
        Assert.Equal(3, liste.RowCount)
    End Sub

    <Fact>
    Public Sub Bearbeiten_SperrtUndListetDasFenster_ZweitesOeffnenAbgewiesen()
        Dim einheit As Integer = NeueEinheit()
        Dim papier As Integer = NeuesArbeitspapier(einheit, "2.1 Bearbeiten")
        Dim gesperrt As Integer = NeuesArbeitspapier(einheit, "2.2 Gesperrt")
        Dim tabelle As Integer = NeuesArbeitspapier(einheit, "2.3 Tabelle", endung:=".xlsx")
        ' A second user, whose kuerzel is "an" plus the identifier.
        Dim anderer As Integer = CInt(Abfrage("insert into Benutzer (Vorname, Nachname, kuerzel) values ('Anna', 'Andere', @p0); select SCOPE_IDENTITY()", "an" & _kennung))
        ' An edit lock on the paper gesperrt, held by the other user.
        Abfrage("insert into Arbeitshilfen_InBearbeitung (ID_Benutzer, ID_Arbeitshilfe, opendate, checkdate) values (@p0, @p1, getdate(), getdate())", anderer, gesperrt)

        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Dim liste As ColumnView = Arbeitsplatz(f).GridViewArbeitsplatz
        ' The window count is taken first because the main window and its list are shared between
        ' tests.
        Dim offeneFenster As Integer = f.myOpenWord.Count

        Fokussieren(liste, papier)
        Using m As New Meldungen
            ' Pressing the button twice for the same paper opens only one window and raises no
            ' message.
            f.BarButtonItemAPEdit.PerformClick()
            f.BarButtonItemAPEdit.PerformClick()
            Assert.Empty(m.Texte)
        End Using
        Dim fenster As FrmWord = f.myOpenWord.Last()
        Assert.Equal(offeneFenster + 1, f.myOpenWord.Count)
        Assert.Contains("Inhalt von 2.1 Bearbeiten", fenster.RichEditControl1.Document.GetText(fenster.RichEditControl1.Document.Range))
        ' Opening the paper took an edit lock for admin.
        Assert.Equal(1, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Benutzer = 1 and ID_Arbeitshilfe = @p0", papier)))

        ' Locked by another user: the read-only offer is declined; not a Word file: refused.
        Fokussieren(liste, gesperrt)
        ' The read-only offer is answered with No, and the .xlsx paper is refused. Both messages
        ' appear in this order.
        Using m As New Meldungen(DialogResult.No)
            f.BarButtonItemAPEdit.PerformClick()
            Fokussieren(liste, tabelle)
            f.BarButtonItemAPEdit.PerformClick()
            Assert.Equal({"Das Arbeitspapier wird gerade von einem anderen Benutzer bearbeitet. Schreibgeschützt öffnen?",
                          "Nur Word-Dateien können hier bearbeitet werden."}, m.Texte)
        End Using
        ' Neither refusal opened a window.
        Assert.Equal(offeneFenster + 1, f.myOpenWord.Count)

        WordFensterSchliessen()
        Assert.Equal(offeneFenster, f.myOpenWord.Count)
        ' Closing the window takes it out of myOpenWord and releases the lock.
        Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0", papier)))
    End Sub

    <Fact>
    Public Sub Filter_KontrolleUndWiederaufnahme_AnIhrenGrenzen()
        ProzessAnlegen()
        Dim einheit As Integer = NeueEinheit()
        ' Due for control: released, not yet controlled, admin is its controller.
        Dim zurKontrolle As Integer = NeuesArbeitspapier(einheit, "71.10 Freigegeben", freigegeben:=True, kontrolle:=True)
        ' This paper was already controlled a minute ago, so it is not due for control.
        NeuesArbeitspapier(einheit, "71.11 Kontrolliert", freigegeben:=True, kontrolle:=True, kontrolleAm:=Now.AddMinutes(-1))
        ' Not released, so it is not due for control.
        NeuesArbeitspapier(einheit, "71.12 Nicht freigegeben", kontrolle:=True)
        ' No controller is recorded, so it is not due for control.
        NeuesArbeitspapier(einheit, "71.13 Anderer Kontrolleur", freigegeben:=True)
        ' Due for re-examination: the date has just passed, on a paper admin edits.
        Dim faellig As Integer = NeuesArbeitspapier(einheit, "71.20 Gerade fällig", wiederaufnahmeAm:=Now.AddSeconds(-30))
        ' Due in three minutes, not yet. The next two papers have no date, or are edited by
        ' someone else.
        NeuesArbeitspapier(einheit, "71.21 Bald fällig", wiederaufnahmeAm:=Now.AddMinutes(3))
        NeuesArbeitspapier(einheit, "71.22 Ohne Termin")
        NeuesArbeitspapier(einheit, "71.23 Fremd fällig", wiederaufnahmeAm:=Now.AddDays(-1), bearbeiter:=False)

        Dim ansicht As UCTCMSArbeitsplatz = Arbeitsplatz(Hauptfenster(einheit))
        ' Each filter returns its row count and leaves the list filtered.
        Assert.Equal(1, ansicht.Filter_Kontrolle())
        Assert.Equal({zurKontrolle}, ListenIDs(ansicht.GridViewArbeitsplatz))
        Assert.Equal(1, ansicht.Filter_Wiederaufnahme())
        Assert.Equal({faellig}, ListenIDs(ansicht.GridViewArbeitsplatz))
        ' Filter_kein counts 7: all eight papers except "71.23", which admin does not edit.
        Assert.Equal(7, ansicht.Filter_kein())
    End Sub

    <Fact>
    Public Sub Abschliessen_GibtFrei_DannBestaetigtEsDieKontrolle()
        Dim einheit As Integer = NeueEinheit()
        ' An unreleased paper with admin as its controller.
        Dim papier As Integer = NeuesArbeitspapier(einheit, "71.30 Abschluss", kontrolle:=True)
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Dim liste As ColumnView = Arbeitsplatz(f).GridViewArbeitsplatz
        Fokussieren(liste, papier)

        Using New Meldungen
            ' Abschliessen opens FrmSave, and its SimpleButton1 confirms.
            Bedienen(Sub() f.BarButtonItemAPAbschliessen.PerformClick(), Schritt(Of FrmSave)(Sub(s) s.SimpleButton1.PerformClick()))
        End Using
        ' The paper is now released, no lock is left, and it is due for control.
        Assert.True(CBool(Abfrage("select istFreigegeben from Arbeitshilfen where ID = @p0", papier)))
        Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0", papier)))
        Assert.Equal("Fällige AP zur Kontrolle (1)", f.BarButtonItemKontrolle.Caption)
        Using m As New Meldungen
            ' Closing a released paper a second time is refused with one message.
            f.BarButtonItemAPAbschliessen.PerformClick()
            Assert.Equal({"Das Arbeitspapier ist bereits abgeschlossen."}, m.Texte)
        End Using

        ' In the list to control, the same button confirms the control.
        f.BarButtonItemKontrolle.PerformClick()
        ' The control list shows only this paper.
        Assert.Equal({papier}, ListenIDs(liste))
        Using m As New Meldungen
            ' The confirmation is answered with Meldungen's default, and the stamp below shows it
            ' was accepted.
            f.BarButtonItemAPAbschliessen.PerformClick()
            Assert.Equal({"Die Kontrolle von ""71.30 Abschluss"" bestätigen?"}, m.Texte)
        End Using
        Assert.Equal("admin", CStr(Abfrage("select [Kontrolle von] from Arbeitshilfen where ID = @p0", papier)))
        ' Once controlled, the paper is no longer due.
        Assert.Empty(ListenIDs(liste))
    End Sub

    <Fact>
    Public Sub ZeileBearbeiten_AendertKommentarUndTermin_FreigabeUndKontrolleBleiben()
        Dim einheit As Integer = NeueEinheit()
        ' A released paper that was controlled two days ago.
        Dim papier As Integer = NeuesArbeitspapier(einheit, "71.40 Zeile", freigegeben:=True, kontrolleAm:=Now.AddDays(-2))
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Fokussieren(Arbeitsplatz(f).GridViewArbeitsplatz, papier)

        ' A new date five months ahead.
        Dim termin As Date = Today.AddMonths(5)
        Using New Meldungen
            ' Row edit opens FrmSave, where the comment and the date are set and saved.
            Bedienen(Sub() f.BarButtonItemAPRowEdit.PerformClick(),
                     Schritt(Of FrmSave)(Sub(s)
                                             s.MemoEditKommentar.Text = "geprüft"
                                             s.DateEditWiederaufnahme.DateTime = termin
                                             s.BtnSpeichern.PerformClick()
                                         End Sub))
        End Using
        ' The comment and the date are stored, the release and the control stay, and no lock is
        ' left behind.
        Assert.Equal("geprüft", CStr(Abfrage("select Kommentar from Arbeitshilfen where ID = @p0", papier)))
        Assert.Equal(termin, CDate(Abfrage("select [Wiederaufnahme am] from Arbeitshilfen where ID = @p0", papier)).Date)
        Assert.True(CBool(Abfrage("select istFreigegeben from Arbeitshilfen where ID = @p0", papier)))
        Assert.Equal("admin", CStr(Abfrage("select [Kontrolle von] from Arbeitshilfen where ID = @p0", papier)))
        Assert.Equal(0, CInt(Abfrage("select count(*) from Arbeitshilfen_InBearbeitung where ID_Arbeitshilfe = @p0", papier)))
    End Sub

    <Fact>
    Public Sub Historie_ListetDieVersionenNachZweiSpeicherungen()
        Dim einheit As Integer = NeueEinheit()
        Dim papier As Integer = NeuesArbeitspapier(einheit, "71.50 Historie")
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Fokussieren(Arbeitsplatz(f).GridViewArbeitsplatz, papier)
        Using New Meldungen
            ' Opening the paper for editing gives the window whose saves are counted.
            f.BarButtonItemAPEdit.PerformClick()
        End Using
        Dim fenster As FrmWord = f.myOpenWord.Last()
        ' Each pass saves through FileSaveItem1 and answers the FrmSave that appears.
        For i As Integer = 1 To 2
            Using New Meldungen
                Bedienen(Sub() fenster.FileSaveItem1.PerformClick(), Schritt(Of FrmSave)(Sub(s) s.BtnSpeichern.PerformClick()))
            End Using
        Next
        WordFensterSchliessen()

        Dim historie As frmHistorie = Nothing
        Dim versionen As Integer = 0
        Dim version As FrmWord = Nothing
        Dim text As String = Nothing
        Using New Meldungen
            ' The first step reads the number of history rows and opens a version. The second
            ' reads the version's text and closes the history window.
            Bedienen(Sub() f.BarButtonItemAPHistorie.PerformClick(),
                     Schritt(Of frmHistorie)(Sub(h)
                                                 historie = h
                                                 versionen = h.GridViewHistorie.RowCount
                                                 h.BtnOeffnen.PerformClick()
                                             End Sub),
                     Schritt(Of FrmWord)(Sub(w)
                                             version = w
                                             text = w.RichEditControl1.Document.GetText(w.RichEditControl1.Document.Range)
                                             ' Closing the history window ends its modal loop, so
                                             ' Bedienen can return.
                                             historie.BtnSchliessen.PerformClick()
                                         End Sub))
        End Using
        ' Two saves give two versions, and a version opens read-only.
        Assert.Equal(2, versionen)
        Assert.True(version.RichEditControl1.ReadOnly)
        Assert.Contains("Inhalt von 71.50 Historie", text)
    End Sub

    <Fact>
    Public Sub Exportieren_SchreibtDieDateiDesPapiers()
        Dim einheit As Integer = NeueEinheit()
        Dim papier As Integer = NeuesArbeitspapier(einheit, "71.60 Export")
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Fokussieren(Arbeitsplatz(f).GridViewArbeitsplatz, papier)

        Dim ziel As String = Path.Combine(Path.GetTempPath(), "export_" & _kennung & ".docx")
        Using m As New Meldungen
            ' Export shows a save dialog, which is answered with ziel.
            Bedienen(Sub() f.BarButtonItemExport.PerformClick(), DateiDialog(ziel))
            Assert.Empty(m.Texte)
        End Using
        ' The file written holds the paper's text.
        Assert.Contains("Inhalt von 71.60 Export", WordText(ziel))
        File.Delete(ziel)
    End Sub

    <Fact>
    Public Sub Anlage_WirdGespeichertUndOeffnetSich()
        Dim einheit As Integer = NeueEinheit()
        Dim papier As Integer = NeuesArbeitspapier(einheit, "71.80 Mit Anlage")
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonArbeitshilfen.PerformClick()
        Dim ansicht As UCTCMSArbeitsplatz = Arbeitsplatz(f)
        Fokussieren(ansicht.GridViewArbeitsplatz, papier)

        Dim anlage As String = Path.Combine(Path.GetTempPath(), "Anlage_" & _kennung & ".docx")
        File.WriteAllBytes(anlage, WordDatei("Text der Anlage"))
        Using m As New Meldungen
            ' BarButtonItem10 opens a file dialog, which is answered with the attachment's path.
            Bedienen(Sub() f.BarButtonItem10.PerformClick(), DateiDialog(anlage))
            Assert.Empty(m.Texte)
        End Using
        ' The attachment's bytes are stored unchanged for the paper.
        Assert.Equal(File.ReadAllBytes(anlage), DirectCast(Abfrage("select Daten from Arbeitshilfen_Ablage where ID_Arbeitshilfen = @p0", papier), Byte()))
        Assert.Equal(1, ansicht.GridViewAnlagen.RowCount)
        Assert.Equal("Anlage_" & _kennung & ".docx", ansicht.GridViewAnlagen.GetRowCellValue(0, "Dateiname"))
        ' The file is deleted before it is opened, so the content shown has to come from the
        ' database.
        File.Delete(anlage)

        ansicht.BarButtonItemAnlageOeffnen.PerformClick()
        ' Single requires that exactly one FrmWord is open.
        Dim fenster As FrmWord = Application.OpenForms.OfType(Of FrmWord)().Single()
        Assert.True(fenster.RichEditControl1.ReadOnly)
        Assert.Contains("Text der Anlage", fenster.RichEditControl1.Document.GetText(fenster.RichEditControl1.Document.Range))
    End Sub

    <Fact>
    Public Sub Uebersicht_ListetDieEinheit_ExportiertXlsxUndCsv()
        Dim einheit As Integer = NeueEinheit()
        Dim erstes As Integer = NeuesArbeitspapier(einheit, "71.70 Erstes")
        ' zweites has no editor but is still listed, because the overview lists every paper of the
        ' Einheit.
        Dim zweites As Integer = NeuesArbeitspapier(einheit, "71.71 Zweites", bearbeiter:=False)
        NeuesArbeitspapier(NeueEinheit(), "71.72 Andere Einheit")
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonItemUebersicht.PerformClick()
        Dim ansicht As UCArbeitsplatzUebersicht = f.PanelControl1.Controls.OfType(Of UCArbeitsplatzUebersicht)().Single()
        Assert.True(ansicht.Visible)
        Assert.Equal({erstes, zweites}, ListenIDs(ansicht.GridViewUebersicht))
        ' The title holds the Einheit's name and the row count.
        Assert.Equal("Übersicht aller Arbeitspapiere - ZZ Arbeitsplatz " & _kennung & " (2)", ansicht.LabelControlTitel.Text)

        ' Each combo index is paired with the file extension the test expects from it.
        For Each art In {New With {.Index = 0, .Endung = ".xlsx"}, New With {.Index = 2, .Endung = ".csv"}}
            Dim ziel As String = Path.Combine(Path.GetTempPath(), "uebersicht_" & _kennung & art.Endung)
            Using m As New Meldungen
                Bedienen(Sub() ansicht.BtnExportieren.PerformClick(),
                         Schritt(Of frmExportGrid)(Sub(d)
                                                       d.ComboBoxEdit1.SelectedIndex = art.Index
                                                       d.TextEdit1.Text = ziel
                                                       d.SimpleButton1.PerformClick()
                                                   End Sub))
                Assert.Empty(m.Texte)
            End Using
            ' The CSV is read line by line, and the .xlsx is read row by row through XlsxZeilen.
            Dim zeilen As List(Of String) = If(art.Endung = ".csv", File.ReadAllLines(ziel).ToList(), XlsxZeilen(ziel))
            File.Delete(ziel)
            ' The export has a header row followed by the two papers, in list order.
            Assert.Equal(3, zeilen.Count)
            Assert.Contains("Arbeitspapier", zeilen(0))
            Assert.Contains("71.70 Erstes", zeilen(1))
            Assert.Contains("71.71 Zweites", zeilen(2))
        Next
    End Sub

    ''' <summary>
    ''' The rows of the first sheet, each as its cells' texts joined with "|".
    ''' </summary>
    Private Shared Function XlsxZeilen(pfad As String) As List(Of String)
        ' The workbook is opened read-only (False).
        Using mappe = DocumentFormat.OpenXml.Packaging.SpreadsheetDocument.Open(pfad, False)
            Dim blatt = mappe.WorkbookPart.WorksheetParts.First().Worksheet
            ' Rows are taken in document order, each as its cells' InnerText joined with "|". For
            ' example, cells "A" and "B" give "A|B".
            Return blatt.Descendants(Of DocumentFormat.OpenXml.Spreadsheet.Row)().Select(
                Function(zeile) String.Join("|", zeile.Elements(Of DocumentFormat.OpenXml.Spreadsheet.Cell)().Select(Function(zelle) zelle.InnerText))).ToList()
        End Using
    End Function

    <Fact>
    Public Sub VorlageEinspielen_ErscheintInDenVorlagen()
        ' The template's display name is the file name without its extension, as queried below.
        Dim datei As String = Path.Combine(Path.GetTempPath(), "Vorlage_" & _kennung & "_RE.docx")
        File.WriteAllBytes(datei, WordDatei("Text der Vorlage"))
        Dim f As frmStart = Hauptfenster(NeueEinheit())
        ' Opens the templates view that the new template must appear in.
        f.BarButtonItemVorlagenEdit.PerformClick()
        Using m As New Meldungen
            ' The three steps run in order: the file button on frmVorlageNeu, the file dialog, and
            ' frmVorlageNeu again. The last step waits with bereit until the path appears, since
            ' the same form also matches the first step.
            Bedienen(Sub() f.BarButtonItemVorlagenAdd.PerformClick(),
                     Schritt(Of frmVorlageNeu)(Sub(v) v.SimpleButtonDatei.PerformClick()),
                     DateiDialog(datei),
                     Schritt(Of frmVorlageNeu)(Sub(v)
                                                   v.TextEditVersionMajor.Text = "2"
                                                   v.TextEditVersionMinor.Text = "1"
                                                   v.BtnAnlegen.PerformClick()
                                               End Sub, Function(v) v.TextEditPath.Text = datei))
            Assert.Empty(m.Texte)
        End Using

        Dim id As Integer = CInt(Abfrage("select ID from Vorlagen where Anzeigename = @p0", "Vorlage_" & _kennung & "_RE"))
        Assert.Equal(File.ReadAllBytes(datei), DirectCast(Abfrage("select Daten from Vorlagen where ID = @p0", id), Byte()))
        ' The columns are joined in SQL so that one assertion checks the file name, the extension,
        ' Art 1 and version 2.1.
        Assert.Equal("Vorlage_" & _kennung & "_RE.docx|.docx|1|2|1", CStr(Abfrage("select Dateiname + '|' + Endung + '|' + cast(Art as nvarchar(5)) + '|' + cast(VersionUp as nvarchar(5)) + '|' + cast(VersionLo as nvarchar(5)) from Vorlagen where ID = @p0", id)))
        File.Delete(datei)
        Dim vorlagen As UCVorlagen = f.PanelControl1.Controls.OfType(Of UCVorlagen)().Single()
        Assert.True(vorlagen.Visible)
        ' The templates view lists the new template.
        Assert.Contains(id, ListenIDs(vorlagen.GridView1))
        ' No row clicked yet: "Bearbeiten" has no row to work on.
        Using m As New Meldungen
            f.BarButtonItemVorlageEdit.PerformClick()
            Assert.Empty(m.Texte)
        End Using
    End Sub

    <Fact>
    Public Sub Dashboard_ZeigtDieZeilenDerSichten()
        Dim einheit As Integer = NeueEinheit()
        Dim freigegeben As Integer = NeuesArbeitspapier(einheit, "71.90 Zur Kontrolle", freigegeben:=True)
        Dim f As frmStart = Hauptfenster(einheit)
        f.BarButtonItemDashboardBZ.PerformClick()
        Dim ansicht As UCDashboardBearbeitungsstand = f.PanelControl1.Controls.OfType(Of UCDashboardBearbeitungsstand)().Single()
        Assert.True(ansicht.Visible)
        ' The released paper shows the status "Zur Kontrolle".
        Assert.Equal("Zur Kontrolle", DashboardStatus(ansicht, freigegeben))

        ' The button reloads the data.
        Dim offen As Integer = NeuesArbeitspapier(einheit, "71.91 Offen")
        ' Pressing the button again loads the new paper as well.
        f.BarButtonItemDashboardBZ.PerformClick()
        Assert.Equal("offene Posten", DashboardStatus(ansicht, offen))
        Dim chart As DataTable = DashboardTabelle(ansicht, "View_Dashboard_Beabeitungsstand_Chart")
        ' The chart rows are looked up by ID_Orginal, because the editor assignment points to the
        ' original. Its editor is admin.
        Assert.Equal({"admin"}, chart.Select("AH_ID = " & CInt(Abfrage("select ID_Orginal from Arbeitshilfen where ID = @p0", offen))).Select(Function(z) CStr(z("kuerzel"))))

        ' The older view of the same dashboard loads as well.
        Using aeltere As New UCArbeitshilfenEdit, host As Form = GitterAnsichtenTests.Zeige(aeltere)
            ' The older view shows its dashboard viewer.
            Assert.True(aeltere.DashboardViewer1.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Collects every control below the viewer recursively, fails if an ErrorLabel is among them,
    ''' and returns the DataTable of the grid named "Grid_" plus the query name.
    ''' </summary>
    Private Shared Function DashboardTabelle(ansicht As UCDashboardBearbeitungsstand, abfrage As String) As DataTable
        Dim alle As New List(Of Control)
        ' The delegate is declared first so the lambda can call itself.
        Dim sammeln As Action(Of Control) = Nothing
        sammeln = Sub(c)
                      alle.Add(c)
                      For Each kind As Control In c.Controls
                          sammeln(kind)
                      Next
                  End Sub
        sammeln(ansicht.DashboardViewer1)
        Assert.DoesNotContain(alle, Function(c) c.Name = "ErrorLabel")
        Return DirectCast(alle.OfType(Of DataGridView)().Single(Function(g) g.Name = "Grid_" & abfrage).DataSource, DataTable)
    End Function

    Private Shared Function DashboardStatus(ansicht As UCDashboardBearbeitungsstand, id As Integer) As String
        ' DataTable.Select filters on "ID = n", and Single requires exactly one matching row.
        Return CStr(DashboardTabelle(ansicht, "View_Dashboard_Bearbeitungsstand").Select("ID = " & id).Single()("status"))
    End Function
End Class
