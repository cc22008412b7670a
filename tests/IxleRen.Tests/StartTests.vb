Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid
Imports IxleRen

''' <summary>
''' Start, Anmeldung und Hauptfenster: frmStart, wie das Programm es startet, seine Knöpfe, Dialoge und Rechte.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' This is the Passwort value that the password-change test writes back for user 1 in its
    ''' Finally block.
    ''' </summary>
    Private Const AdminMD5 As String = "21232f297a57a5a743894a0e4a801fc3"
    ''' <summary>
    ''' Eight hex characters from a new GUID are appended to the names of rows these tests insert,
    ''' so each test's rows can be told apart from leftovers in the shared database.
    ''' </summary>
    Private ReadOnly _kennung As String = Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' This is the default frmStart instance, which the constructor shows freshly for each test.
    ''' </summary>
    Private ReadOnly _start As frmStart
    ''' <summary>
    ''' These are the message-box texts answered while the start window was first shown;
    ''' Start_ZeigtAbgemeldetesHauptfenster looks in them for the licence notice.
    ''' </summary>
    Private ReadOnly _startMeldungen As List(Of String)

    ' Das Hauptfenster ist, wie im Programm, die Standardinstanz, frisch geladen; ohne Lizenz wird die Frage
    ' nach dem Freischaltcode mit Nein beantwortet.
    Public Sub New()
        ' A default instance left visible by an earlier test is closed first; after that, My.Forms
        ' hands out a new instance because the old one is disposed.
        Schliessen(IxleRen.My.MyProject.Forms.frmStart)
        ' The same cleanup for user 1 that Dispose performs, so that each test starts from that
        ' state even if an earlier one stopped before Dispose.
        Benutzer.checkBenutzer_Login_delete(1)
        frmStart.angemeldeterBenutzer = Nothing
        _start = IxleRen.My.MyProject.Forms.frmStart
        ' Disposing the Meldungen object stops its answering timer once Show has returned; the
        ' texts it collected stay in the list.
        Using m As New Meldungen(DialogResult.No)
            _start.Show()
            _startMeldungen = m.Texte
        End Using
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test, undoing whatever login the test made and resetting both
    ''' shared fields on frmStart.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Schliessen(_start)
        Benutzer.checkBenutzer_Login_delete(1)
        frmStart.angemeldeterBenutzer = Nothing
        frmStart.angemeldeteEinheit = Nothing
    End Sub

    Private Shared Sub Schliessen(f As frmStart)
        ' A form that is already disposed or hidden needs no closing; calling Close on it again is
        ' skipped.
        If f.IsDisposed OrElse Not f.Visible Then Return
        ' The three open-document lists are emptied first, because Close asks for confirmation
        ' while documents are still listed (see
        ' Schliessen_MitOffenemDokumentFragtErst_NeinLaesstOffen), and that question would block
        ' the cleanup.
        f.myOpenWord.Clear()
        f.myOpenExcel.Clear()
        f.myOpenPDF.Clear()
        f.Close()
    End Sub

    ''' <summary>
    ''' Führt ausloeser aus und, sobald ein Fenster der Art T offen ist, einmal aktion darauf (für modale
    ''' Dialoge). Scheitert die Aktion oder ist nach 10 s noch ein Dialog offen, werden die offenen Dialoge
    ''' abgebrochen: der Test schlägt fehl, statt zu hängen.
    ''' </summary>
    Friend Shared Sub MitDialog(Of T As Form)(ausloeser As Action, aktion As Action(Of T))
        Dim fehler As Exception = Nothing
        Dim erledigt As Boolean = False
        ' There is one deadline for the whole call; each tick after it cancels every modal form
        ' until ausloeser can return.
        Dim frist As Date = Date.Now.AddSeconds(10)
        ' This is a Windows Forms timer, so its Tick runs on the UI thread; it keeps firing while
        ' the modal loop started by ausloeser pumps messages.
        Using uhr As New Timer With {.Interval = 50}
            AddHandler uhr.Tick, Sub()
                                     Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                     ' erledigt makes aktion run once, even though the dialog
                                     ' usually stays visible for more ticks while aktion's own
                                     ' clicks are handled.
                                     If Not erledigt AndAlso f IsNot Nothing Then
                                         erledigt = True
                                         Try
                                             aktion(f)
                                         Catch ex As Exception
                                             ' The exception is kept rather than thrown, because
                                             ' throwing inside the Tick handler would not reach
                                             ' the test; it is rethrown after ausloeser returns.
                                             fehler = ex
                                         End Try
                                     End If
                                     If fehler IsNot Nothing OrElse Date.Now > frist Then
                                         ' ToList takes a snapshot, because setting DialogResult
                                         ' closes modal forms and changes Application.OpenForms
                                         ' during the loop.
                                         For Each offen In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                             offen.DialogResult = DialogResult.Cancel
                                         Next
                                     End If
                                 End Sub
            uhr.Start()
            ' ausloeser blocks until its dialog closes; if no dialog of type T opens, it returns
            ' at once and aktion never runs.
            ausloeser()
        End Using
        If fehler IsNot Nothing Then Throw New InvalidOperationException("Im Dialog " & GetType(T).Name & ": " & fehler.Message, fehler)
        ' Reaching this point after the deadline means the timer had to cancel a dialog, so the
        ' test fails.
        Assert.True(Date.Now <= frist, "Ein Dialog blieb offen.")
    End Sub

    ''' <summary>Klickt knopf und führt im erscheinenden Dialog T die Aktion aus; gibt die Meldungen zurück.</summary>
    Private Shared Function Dialog(Of T As Form)(knopf As BarItem, aktion As Action(Of T)) As List(Of String)
        ' The Meldungen object is created before the click, so boxes raised by the dialog's own
        ' buttons are answered and recorded too.
        Using m As New Meldungen
            MitDialog(Sub() knopf.PerformClick(), aktion)
            Return m.Texte
        End Using
    End Function

    ''' <summary>
    ''' Anmelden über den Knopf und frmLogin in der Einheit "Zentrale", mit jedem Passwort der Reihe nach;
    ''' ohne Passwort (oder wenn keines passt) Abbrechen.
    ''' </summary>
    Private Function Anmelden(benutzerId As Integer, ParamArray passwoerter() As String) As List(Of String)
        ' The unit value 1 is the unit "Zentrale", as the summary says.
        Return Dialog(Of frmLogin)(_start.BarButtonItemLogin,
                                   Sub(f)
                                       f.LookUpEditBenutzer.EditValue = benutzerId
                                       f.LookUpEditEinheit.EditValue = 1
                                       ' A wrong password leaves frmLogin open with one answered
                                       ' box, so the next password is tried in the same dialog; a
                                       ' correct one closes it.
                                       For Each p In passwoerter
                                           f.TextEditPasswort.Text = p
                                           f.BtnAnmelden.PerformClick()
                                       Next
                                       ' If no password was accepted, or none was given, the
                                       ' dialog is still visible and is cancelled, which leaves
                                       ' the login state unchanged.
                                       If f.Visible Then f.BtnAbbrechen.PerformClick()
                                   End Sub)
    End Function

    Private ReadOnly Property Verwaltung As RibbonPage
        Get
            ' Single requires exactly one page with this title; a missing page or a duplicate
            ' makes it throw.
            Return _start.Ribbon.Pages.Cast(Of RibbonPage)().Single(Function(p) p.Text = "Verwaltung")
        End Get
    End Property

    ''' <summary>
    ''' These are the buttons whose visibility follows the user's rights: all hidden when logged
    ''' out, all shown for the administrator, and only some shown for a restricted profile.
    ''' </summary>
    Private Function Rechteknoepfe() As BarItem()
        Return {_start.BarButtonItemBenutzerVerwalten, _start.BarButtonItemGARRIBEXInhaltVerwalten, _start.BarButtonItemVorlagenEdit,
            _start.BarButtonIxleRen, _start.BarButtonItemIxleRenA, _start.BarButtonItemIxleRenB, _start.BarButtonItemRolleVerwalten,
            _start.BarButtonArbeitshilfen, _start.BarButtonItemAHZuordnen, _start.BarButtonItemServerEmail, _start.BarButtonItemServer,
            _start.BarButtonItemDashboardBZ, _start.BarButtonItemIxleRenBearbeiten, _start.BarButtonItemUebersicht}
    End Function

    Private Sub PruefeAbgemeldet()
        Assert.True(_start.PanelControlStart.Visible)
        Assert.False(Verwaltung.Visible OrElse _start.RibbonPage2.Visible OrElse _start.RibbonPage3.Visible)
        Assert.True(_start.RibbonPage4.Visible)
        Assert.Same(_start.RibbonPageAnmeldung, _start.Ribbon.SelectedPage)
        Assert.Equal(BarItemVisibility.Always, _start.BarButtonItemLogin.Visibility)
        Assert.Equal(BarItemVisibility.Never, _start.BarButtonItemLogout.Visibility)
        ' All rights buttons must be hidden when logged out.
        Assert.All(Rechteknoepfe(), Sub(k) Assert.Equal(BarItemVisibility.Never, k.Visibility))
        Assert.StartsWith("GARRIBEX BOARD (Version ", _start.Text)
        ' Keine Ansicht und keine Kontext-Kategorie bleibt für den Abgemeldeten sichtbar.
        Assert.DoesNotContain(_start.PanelControl1.Controls.Cast(Of Control)(), Function(c) c.Visible AndAlso c IsNot _start.PanelControlStart)
        ' The category text is passed as the failure message, so a failed check names the category
        ' that stayed visible.
        Assert.All(_start.Ribbon.PageCategories.Cast(Of RibbonPageCategory)(), Sub(k) Assert.False(k.Visible, k.Text))
    End Sub

    Private Sub PruefeAdministratorAngemeldet()
        Assert.False(_start.PanelControlStart.Visible)
        Assert.True(Verwaltung.Visible AndAlso _start.RibbonPage2.Visible AndAlso _start.RibbonPage3.Visible)
        Assert.Same(_start.RibbonPage2, _start.Ribbon.SelectedPage)
        Assert.Equal(BarItemVisibility.Never, _start.BarButtonItemLogin.Visibility)
        Assert.Equal(BarItemVisibility.Always, _start.BarButtonItemLogout.Visibility)
        Assert.All(Rechteknoepfe(), Sub(k) Assert.Equal(BarItemVisibility.Always, k.Visibility))
        Assert.Equal("GARRIBEX BOARD - Zentrale - Administrator (Administrator)", _start.Text)
        ' A login must leave exactly one Session row for user 1.
        Assert.Equal(1, CInt(Abfrage("select count(*) from Session where ID_Benutzer = 1")))
    End Sub

    Private Shared Function Spalte(ansicht As GridView, feld As String) As List(Of String)
        ' Reads one column over the view's rows as strings, in row order.
        Return Enumerable.Range(0, ansicht.RowCount).Select(Function(i) CStr(ansicht.GetRowCellValue(i, feld))).ToList()
    End Function

    <Fact>
    Public Sub Start_ZeigtAbgemeldetesHauptfenster()
        Assert.Contains(_startMeldungen, Function(t) t.Contains("keine gültige Lizenz"))
        Assert.True(_start.Visible)
        PruefeAbgemeldet()
    End Sub

    <Fact>
    Public Sub Anmeldung_AdministratorZeigtSeitenUndRechte_FalschesPasswortUndAbbrechenAendernNichts()
        ' With no password, the dialog is only cancelled, so no box appears.
        Assert.Empty(Anmelden(1))
        PruefeAbgemeldet()
        Assert.Null(frmStart.angemeldeterBenutzer)

        ' The wrong password produces exactly one box, and the following "admin" logs in without
        ' another.
        Assert.Equal({"Passwort nicht korrekt!"}, Anmelden(1, "falsch", "admin"))
        PruefeAdministratorAngemeldet()
    End Sub

    <Fact>
    Public Sub Abmeldung_VerbirgtSeitenUndRechte_AbmeldenUndSchliessenBeendenDieSitzung()
        Anmelden(1, "admin")
        ' A view is opened before logging out, so the logout must hide it again; the role view
        ' also shows a context category, which must then be hidden.
        _start.BarButtonItemRolleVerwalten.PerformClick()
        _start.BarButtonItemLogout.PerformClick()
        PruefeAbgemeldet()
        ' Logging out deletes the user's Session row.
        Assert.Equal(0, CInt(Abfrage("select count(*) from Session where ID_Benutzer = 1")))

        ' Die nächste Anmeldung fragt nicht nach der eigenen alten Sitzung; das Schließen beendet auch sie.
        Assert.Empty(Anmelden(1, "admin"))
        ' Closing the window while logged in must also delete the Session row.
        _start.Close()
        Assert.Equal(0, CInt(Abfrage("select count(*) from Session where ID_Benutzer = 1")))
    End Sub

    <Fact>
    Public Sub Sitzung_WirdWaehrendDerAnmeldungErneuert()
        Anmelden(1, "admin")
        Dim pruefung = Function() CDate(Abfrage("select checkdate from Session where ID_Benutzer = 1"))
        ' The baseline is taken right after login; renewal must move checkdate past it.
        Dim vorher As Date = pruefung()
        ' Liegt die letzte Erneuerung über 8 Minuten zurück, erneuert der nächste Durchlauf (alle 30 s).
        frmStart.angemeldeterBenutzer.LastCheck = Now.AddMinutes(-10)
        ' 45 seconds covers one 30-second cycle with margin; the loop checks every 500 ms and
        ' stops early as soon as checkdate has moved.
        Dim frist As Date = Now.AddSeconds(45)
        While pruefung() <= vorher AndAlso Now < frist
            Threading.Thread.Sleep(500)
        End While
        Assert.True(pruefung() > vorher)
    End Sub

    <Fact>
    Public Sub Benutzerwechsel_BeendetDieSitzungUndMeldetNeuAn()
        Anmelden(1, "admin")
        ' The old SessionID is kept to show that logging in again creates a new session instead of
        ' reusing it.
        Dim alteSitzung As String = frmStart.angemeldeterBenutzer.SessionID
        Dim imDialog As Boolean = False
        Dialog(Of frmLogin)(_start.BarButtonItemChangeUser,
                            Sub(f)
                                ' Während der Anmeldung ist der alte Benutzer abgemeldet: Sitzung gelöscht, Fenster abgemeldet.
                                imDialog = CInt(Abfrage("select count(*) from Session where ID_Benutzer = 1")) = 0 AndAlso
                                    _start.BarButtonItemLogin.Visibility = BarItemVisibility.Always AndAlso _start.PanelControlStart.Visible
                                f.LookUpEditBenutzer.EditValue = 1
                                f.LookUpEditEinheit.EditValue = 1
                                f.TextEditPasswort.Text = "admin"
                                f.BtnAnmelden.PerformClick()
                            End Sub)
        Assert.True(imDialog)
        Assert.NotEqual(alteSitzung, frmStart.angemeldeterBenutzer.SessionID)
        PruefeAdministratorAngemeldet()
    End Sub

    <Fact>
    Public Sub PasswortAendern_SpeichertDenNeuenHash_UngleicheOderKurzeWerdenAbgewiesen()
        Anmelden(1, "admin")
        Try
            Dim texte = Dialog(Of frmEditBenutzerPasswort)(_start.BarButtonItem12,
                                                         Sub(f)
                                                             ' Three pairs are tried in order: mismatched, too
                                                             ' short (3 characters), and matching with 7
                                                             ' characters. The first two are rejected with a box
                                                             ' and the dialog stays open; the third saves.
                                                             For Each paar In {({"neu1234", "neu12345"}), ({"neu", "neu"}), ({"neu1234", "neu1234"})}
                                                                 f.TextEditPasswort1.Text = paar(0)
                                                                 f.TextEditPasswort2.Text = paar(1)
                                                                 f.BtnSpeichern.PerformClick()
                                                             Next
                                                         End Sub)
            ' There is one text per click, in click order.
            Assert.Equal(3, texte.Count)
            Assert.Contains("nicht gleich", texte(0))
            Assert.Contains("mindestens 4 Zeichen", texte(1))
            Assert.Equal("Passwort erfolgreich geändert!", texte(2))
            ' The stored value must equal CalculateMD5 of the new password.
            Assert.Equal(CalculateMD5("neu1234"), CStr(Abfrage("select Passwort from Benutzer where ID = 1")))
            ' The successful save closes the dialog.
            Assert.Empty(Application.OpenForms.OfType(Of frmEditBenutzerPasswort)())
        Finally
            ' The Finally block restores the old value even when an assertion fails, so later
            ' logins as user 1 are not affected.
            Abfrage("update Benutzer set Passwort = @p0 where ID = 1", AdminMD5)
        End Try
    End Sub

    <Fact>
    Public Sub Ansichten_JederKnopfZeigtAlleinSeineAnsichtMitDaten()
        ' SCOPE_IDENTITY returns the new Einheit ID, which the Finally block deletes.
        Dim einheit As Integer = CInt(Abfrage("insert into Einheit (Nr, Name) values (99, @p0); select SCOPE_IDENTITY()", "Einheit " & _kennung))
        Try
            Anmelden(1, "admin")
            ' Each button is mapped to the only user-control type that may be visible in
            ' PanelControl1 after its click.
            Dim knoepfe As New Dictionary(Of BarButtonItem, Type) From {
                {_start.BarButtonIxleRen, GetType(UCIxleRen)}, {_start.BarButtonItemIxleRenA, GetType(UCAnlageA)},
                {_start.BarButtonItemIxleRenB, GetType(UCAnlageB)}, {_start.BarButtonItemUebersicht, GetType(UCArbeitsplatzUebersicht)},
                {_start.BarButtonArbeitshilfen, GetType(UCTCMSArbeitsplatz)}, {_start.BarButtonItemDashboardBZ, GetType(UCDashboardBearbeitungsstand)},
                {_start.BarButtonItemGesellschaftenVerwalten, GetType(UCGesellschaftenListe)}, {_start.BarButtonItemBenutzerVerwalten, GetType(UCBenutzerListe)},
                {_start.BarButtonItemRolleVerwalten, GetType(UCTCMSRolleListe)}, {_start.BarButtonItemAHZuordnen, GetType(UCArbeitshilfeZuordnen)},
                {_start.BarButtonItemGARRIBEXInhaltVerwalten, GetType(UCTCMSEdit)}, {_start.BarButtonItemVorlagenEdit, GetType(UCVorlagen)},
                {_start.BarButtonItemIxleRenBearbeiten, GetType(UCIxleRen_EDIT)}}
            ' These four buttons each show their own context category; for every other button, all
            ' four categories must be hidden.
            Dim kategorien As New Dictionary(Of BarButtonItem, RibbonPageCategory) From {
                {_start.BarButtonArbeitshilfen, _start.RibbonPageCategoryArbeitsplatz}, {_start.BarButtonItemRolleVerwalten, _start.RibbonPageCategoryRolle},
                {_start.BarButtonItemVorlagenEdit, _start.RibbonPageCategoryVorlage}, {_start.BarButtonItemGARRIBEXInhaltVerwalten, _start.RibbonPageCategoryGARRIBEXDatenBearbeiten}}

            Using m As New Meldungen
                For Each knopf In knoepfe
                    knopf.Key.PerformClick()
                    Dim sichtbar = _start.PanelControl1.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToList()
                    ' Exactly one visible control, and it must be of the mapped type; a view left
                    ' visible from the previous click makes this fail.
                    Assert.Equal({knopf.Value}, sichtbar.Select(Function(c) c.GetType()))
                    ' Only the clicked button may be shown as pressed.
                    Assert.All(knoepfe.Keys, Sub(k) Assert.Equal(k Is knopf.Key, k.Down))
                    Assert.All(kategorien, Sub(k) Assert.Equal(k.Key Is knopf.Key, k.Value.Visible))
                Next
                ' Switching between all views must raise no message box.
                Assert.Empty(m.Texte)
            End Using

            _start.BarButtonItemBenutzerVerwalten.PerformClick()
            ' The user list must have loaded data, including the administrator's surname.
            Assert.Contains("Administrator", Spalte(_start.PanelControl1.Controls.OfType(Of UCBenutzerListe)().Single().GridView1, "Nachname"))
            _start.BarButtonItemGesellschaftenVerwalten.PerformClick()
            ' The Einheit inserted above must appear by its unique name, which shows the list is
            ' read from the database.
            Assert.Contains("Einheit " & _kennung, Spalte(_start.PanelControl1.Controls.OfType(Of UCGesellschaftenListe)().Single().GridView1, "Name"))
        Finally
            Abfrage("delete from Einheit where ID = @p0", einheit)
        End Try
    End Sub

    <Fact>
    Public Sub Stammdaten_ZeigtDieDreiListen_NeueAnredeWirdGelistet()
        Dim anrede As String = "Anrede " & _kennung
        Anmelden(1, "admin")
        Assert.True(_start.RibbonPage3.Visible)
        ' The button must be placed in one of RibbonPage3's groups, not just exist on the form.
        Assert.Contains(_start.RibbonPage3.Groups.Cast(Of RibbonPageGroup)().SelectMany(Function(g) g.ItemLinks), Function(l) l.Item Is _start.BarButtonItem5)
        Assert.Equal(BarItemVisibility.Always, _start.BarButtonItem5.Visibility)
        Dim gelistet As Boolean = False
        Try
            Dialog(Of frmStammdaten)(_start.BarButtonItem5,
                                     Sub(f)
                                         ' The tab order is checked too.
                                         Assert.Equal({"Anrede", "Titel", "Rechtsform"}, f.TabControlStammdaten.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                                         Assert.NotNull(f.UCAnrede1.ListBoxControl.DataSource)
                                         ' The inner dialog is handled by its own MitDialog call
                                         ' inside the outer aktion; its timer runs while
                                         ' frmStammdaten's modal loop is active.
                                         MitDialog(Of frmAnredeNewEdit)(Sub() f.UCAnrede1.BtnNew.PerformClick(),
                                                                        Sub(d)
                                                                            d.TextEditAnrede.Text = anrede
                                                                            d.BtnNew.PerformClick()
                                                                        End Sub)
                                         ' Reads the list's data after the new-entry dialog has
                                         ' closed, so the new salutation must have been added to
                                         ' the bound table.
                                         gelistet = CType(f.UCAnrede1.ListBoxControl.DataSource, DataTable).AsEnumerable().Any(Function(r) CStr(r("Anrede")) = anrede)
                                         ' Cancelling closes frmStammdaten, which the later check
                                         ' on OpenForms confirms.
                                         f.UCAnrede1.BtnAbbrechen.PerformClick()
                                     End Sub)
            Assert.True(gelistet)
            Assert.Empty(Application.OpenForms.OfType(Of frmStammdaten)())
        Finally
            ' The new salutation is deleted by its unique text, whether or not it was listed.
            Abfrage("delete from Anrede where Anrede = @p0", anrede)
        End Try
    End Sub

    <Fact>
    Public Sub GARRIBEXDaten_VorlageEinfuegen_LegtDateiKnotenUndArbeitskopieMitDenBytesAn()
        ' 2,048 bytes from seed 13; the file written below is 4,096 bytes, so a leftover tail
        ' would make the byte comparison fail.
        Dim daten(2047) As Byte
        Call New Random(13).NextBytes(daten)
        Dim titel As String = "Vorlage " & _kennung, prozess As String = "Prozess " & _kennung
        ' @p1 supplies Anzeigename, Dateiname and Sortierung from the single title value.
        Dim vorlage As Integer = CInt(Abfrage("insert into Vorlagen (Daten, Anzeigename, Art, Dateiname, Endung, VersionUp, VersionLo, Kommentar, istFreigegeben, Sortierung) values (@p0, @p1, 1, @p1, '.docx', 2, 3, '', 1, @p1); select SCOPE_IDENTITY()", daten, titel))
        ' TreeView IDs are inserted explicitly, so the next one is the maximum plus one: a maximum
        ' of 57 gives 58, and an empty table gives coalesce(0) + 1 = 1.
        Dim ordner As Integer = CInt(Abfrage("select coalesce(max(ID), 0) from TreeView")) + 1
        Abfrage("insert into TreeView (ID, ParentID, Titel, Handbuch_Id, ListimageUrl, Jahr, ArbeitshilfeID, istSichtbar, istSchreibgeschuetzt) values (@p0, 1, @p1, 0, 0, 0, 0, 1, 0)", ordner, prozess)
        Anmelden(1, "admin")
        ' An older, longer file of the template's name in the application data folder is replaced whole.
        File.WriteAllBytes(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), titel & ".docx"), New Byte(4095) {})

        Using m As New Meldungen
            _start.BarButtonItemGARRIBEXInhaltVerwalten.PerformClick()
            Dim baum = _start.PanelControl1.Controls.OfType(Of UCTCMSEdit)().Single().TreeListGARRIBEXEdit
            ' Selecting the folder node tells the add command where to place the new file.
            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(ordner))
            MitDialog(Of frmEditBaumDateiNeu)(Sub() _start.BarButtonItemGARRIBEXVerwaltungVorlageAdd.PerformClick(),
                                              Sub(f)
                                                  ' The template is chosen by the ID of the row
                                                  ' inserted above.
                                                  f.ComboBoxEditVorlage.EditValue = vorlage
                                                  f.BtnAnlegen.PerformClick()
                                              End Sub)
            Assert.Empty(m.Texte)
        End Using
        ' The new node under the folder carries the template's title, and its ArbeitshilfeID
        ' points to the stored file row.
        Dim datei As Integer = CInt(Abfrage("select ArbeitshilfeID from TreeView where ParentID = @p0 and Titel = @p1", ordner, titel))
        Assert.Equal(daten, CType(Abfrage("select Daten from TreeviewDateien where ID = @p0", datei), Byte()))
        ' The working copy is found by the file ID and by the folder's title as Prozess, and it
        ' must hold the same bytes.
        Assert.Equal(daten, CType(Abfrage("select Daten from Arbeitshilfen where ID_Orginal = @p0 and Prozess = @p1", datei, prozess), Byte()))
    End Sub

    <Fact>
    Public Sub Servereinstellungen_WerdenGespeichertUndWiederGeladen_PortMussZahlSein()
        ' The row count before the test decides both the expected count and whether the Finally
        ' block deletes.
        Dim vorher As Integer = CInt(Abfrage("select count(*) from EmailServer"))
        Dim adresse As String = "smtp." & _kennung & ".example"
        Anmelden(1, "admin")
        Try
            Dim texte = Dialog(Of frmServer)(_start.BarButtonItemServerEmail,
                                           Sub(f)
                                               f.TextEditAdresse.Text = adresse
                                               f.TextEditBenutzername.Text = "konto"
                                               f.MemoEditBody.Text = "Hallo"
                                               f.CheckEditSsl.Checked = True
                                               ' "fünf" is not a number, so saving is refused with
                                               ' a box and the dialog stays open for the second
                                               ' save.
                                               f.TextEditPort.Text = "fünf"
                                               f.BtnSpeichern.PerformClick()
                                               f.TextEditPort.Text = "587"
                                               f.BtnSpeichern.PerformClick()
                                           End Sub)
            ' Only the refusal produces a box; the successful save shows none.
            Assert.Equal({"Der Port muss eine Zahl sein."}, texte)
            ' Saving keeps a single settings row: with 0 rows before, it becomes 1; with 1 before,
            ' it stays 1.
            Assert.Equal(Math.Max(vorher, 1), CInt(Abfrage("select count(*) from EmailServer")))
            Assert.Equal(587, CInt(Abfrage("select Port from EmailServer where Adresse = @p0 and Benutzername = 'konto' and Body = 'Hallo' and enableSsl = 1", adresse)))

            Dim geladen As String = Nothing, ssl As Boolean
            ' Opening the dialog again must show the stored values, which shows they are loaded
            ' and not only kept in the closed form.
            Dialog(Of frmServer)(_start.BarButtonItemServerEmail,
                                 Sub(f)
                                     geladen = f.TextEditAdresse.Text & ":" & f.TextEditPort.Text
                                     ssl = f.CheckEditSsl.Checked
                                     f.BtnAbbrechen.PerformClick()
                                 End Sub)
            Assert.Equal(adresse & ":587", geladen)
            Assert.True(ssl)
        Finally
            If vorher = 0 Then Abfrage("delete from EmailServer")
        End Try
    End Sub

    <Fact>
    Public Sub Info_ZeigtDieVersion()
        Dim version As String = Nothing
        Dialog(Of frmInfo)(_start.BarButtonItem8,
                           Sub(f)
                               version = f.LabelControlVersion.Text
                               f.BtnSchliessen.PerformClick()
                           End Sub)
        ' The version label must show exactly this text.
        Assert.Equal("Version 1.0.0", version)
        Assert.Empty(Application.OpenForms.OfType(Of frmInfo)())
    End Sub

    <Fact>
    Public Sub Schliessen_MitOffenemDokumentFragtErst_NeinLaesstOffen()
        ' An editor window is only created and registered in myOpenWord; it is never shown, but
        ' the list entry alone makes Close ask first.
        Dim word As New FrmWord(New Vorlage(0, "admin", True), Nothing)
        Try
            _start.myOpenWord.Add(word)
            ' The question is answered No, so the close is refused.
            Using m As New Meldungen(DialogResult.No)
                _start.Close()
                Assert.Single(m.Texte)
                Assert.Contains("Word Dokumete noch zum Bearbeiten geöffnet", m.Texte(0))
            End Using
            Assert.True(_start.Visible)
            Assert.False(_start.IsDisposed)
            Assert.Contains(word, _start.myOpenWord)
        Finally
            ' The list is emptied before the window is disposed, so frmStart never holds a
            ' disposed entry.
            _start.myOpenWord.Clear()
            word.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Rechte_ProfilOhneRechteVerbirgtDieKnoepfe()
        ' The profile sets only DashboardAnsicht and Benutzerverwalten to 1.
        Dim profil As Integer = CInt(Abfrage("insert into UserProfile (name, DashboardAnsicht, Benutzerverwalten) values (@p0, 1, 1); select SCOPE_IDENTITY()", "Profil " & _kennung))
        Dim nutzer As Integer = CInt(Abfrage("insert into Benutzer (Vorname, Nachname, Passwort, kuerzel) values ('Test', @p0, @p1, 'tst'); select SCOPE_IDENTITY()", "Nutzer " & _kennung, CalculateMD5("geheim")))
        Abfrage("insert into UserProfilMembers (profil_id, user_id) values (@p0, @p1)", profil, nutzer)
        ' Linking the user to unit 1 lets Anmelden log in with the unit "Zentrale".
        Abfrage("insert into UserEinheit (user_id, einheit_id) values (@p0, 1)", nutzer)
        Try
            Assert.Empty(Anmelden(nutzer, "geheim"))
            Dim erlaubt = {_start.BarButtonItemDashboardBZ, _start.BarButtonItemBenutzerVerwalten}
            ' Only the two buttons matching the profile's rights may be visible; every other
            ' rights button stays hidden.
            Assert.All(Rechteknoepfe(), Sub(k) Assert.Equal(If(erlaubt.Contains(k), BarItemVisibility.Always, BarItemVisibility.Never), k.Visibility))
            ' The title shows the unit, the user's surname and, in brackets, the profile name.
            Assert.Equal("GARRIBEX BOARD - Zentrale - Nutzer " & _kennung & " (Profil " & _kennung & ")", _start.Text)

            ' Nach dem Wechsel zum Administrator sind die verborgenen Knöpfe wieder da.
            frmStart.angemeldeterBenutzer.abmelden()
            _start.BarButtonItemLogout.PerformClick()
            Anmelden(1, "admin")
            PruefeAdministratorAngemeldet()
        Finally
            ' Cleanup removes the link rows before the user and the profile they reference.
            Benutzer.checkBenutzer_Login_delete(nutzer)
            Abfrage("delete from UserEinheit where user_id = @p0", nutzer)
            Abfrage("delete from UserProfilMembers where user_id = @p0", nutzer)
            Abfrage("delete from Benutzer where ID = @p0", nutzer)
            Abfrage("delete from UserProfile where profil_id = @p0", profil)
        End Try
    End Sub

    <Fact>
    Public Sub Lizenz_BeiErreichterBenutzerzahlKeinWeitererBenutzer()
        Anmelden(1, "admin")
        _start.BarButtonItemBenutzerVerwalten.PerformClick()
        Dim liste As UCBenutzerListe = _start.PanelControl1.Controls.OfType(Of UCBenutzerListe)().Single()
        ' The licence normally allows one user.
        Assert.Equal(1, modLizenzverwaltung.meineLizenz.licUser)
        ' Other tests leave their users in the shared database: the limit is set to the list's count.
        modLizenzverwaltung.meineLizenz.licUser = liste.GridControl1.MainView.RowCount
        Try
            ' Öffnete sich der Dialog für den neuen Benutzer doch, wird er geschlossen.
            Dim texte = Dialog(Of frmEditBenutzerNeu)(liste.BarButtonItemNeu, Sub(f) f.DialogResult = DialogResult.Cancel)
            ' The limit box must be the only message.
            Assert.Equal({"Maximale Benutzeranzahl erreicht. Wenden Sie sich an den Support."}, texte)
        Finally
            ' The licence field is shared, so it is set back to 1 even when the test fails.
            modLizenzverwaltung.meineLizenz.licUser = 1
        End Try
    End Sub
End Class
