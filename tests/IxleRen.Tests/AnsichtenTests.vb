Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports IxleRen

''' <summary>
''' The views on grids (users, Anlage A and B) on rows the tests insert: the rows shown, the row
''' a click or right-click focuses, and the view's own actions on it.
''' </summary>
Public Class GitterAnsichtenTests
    Implements IDisposable

    ''' <summary>
    ''' The user and Einheit that were logged in before this instance are kept here so that Dispose
    ''' can restore them. xUnit creates a new instance for each test, so every test starts and ends
    ''' with the same shared state.
    ''' </summary>
    Private ReadOnly _vorherBenutzer As Benutzer = frmStart.angemeldeterBenutzer
    Private ReadOnly _vorherEinheit As Einheit = frmStart.angemeldeteEinheit
    ''' <summary>
    ''' This is the test's own Benutzer. The constructor loads it as user 1 "admin", and Dispose
    ''' logs it out.
    ''' </summary>
    Private ReadOnly _benutzer As New Benutzer

    ''' <summary>
    ''' Sets frmStart's shared fields to user 1 "admin" in Einheit 1. The stamps checked later read
    ''' back as "admin" because of this login.
    ''' </summary>
    Public Sub New()
        _benutzer.ladeBenutzer(1, "admin")
        frmStart.angemeldeterBenutzer = _benutzer
        frmStart.angemeldeteEinheit = New Einheit(1)
    End Sub

    ''' <summary>
    ''' The test's user is logged out first, and only then are the earlier user and Einheit put back
    ''' into the shared fields.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _benutzer.abmelden()
        frmStart.angemeldeterBenutzer = _vorherBenutzer
        frmStart.angemeldeteEinheit = _vorherEinheit
    End Sub

    <Fact>
    Public Sub Benutzerliste_ZeigtBenutzer_LoeschenNurNachBestaetigungMitZuordnungen()
        ' Eight hex digits of a new GUID make the surname unique, so ZeileMit matches this row
        ' even when rows from earlier runs are still in the table.
        Dim name As String = "Loeschbar" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' SCOPE_IDENTITY() returns the identity created by the insert in the same batch. Abfrage
        ' binds its arguments to @p0, @p1 and so on, in order.
        Dim id As Integer = CInt(Abfrage("insert into Benutzer (Vorname, Nachname, kuerzel) values ('Lisa', @p0, 'lx'); select SCOPE_IDENTITY()", name))
        ' The new user gets a profile membership and a work-aid assignment, so the delete has
        ' dependent rows to clear. They are checked once the view has closed.
        Abfrage("insert into UserProfilMembers (profil_id, user_id) values (1, @p0)", id)
        Abfrage("insert into UserBearbeiter (Benutzer_ID, AH_ID) values (@p0, 424242)", id)

        ' Using disposes both resources in reverse order: first the host form, then the view.
        Using ansicht As New UCBenutzerListe, host As Form = Zeige(ansicht)
            ' ZeileMit returns -1 when no row matches, so a value of 0 or more proves the grid
            ' lists the new user.
            Dim zeile As Integer = ZeileMit(ansicht.GridView1, "Nachname", name)
            Assert.True(zeile >= 0)
            Assert.Equal("Lisa", ansicht.GridView1.GetRowCellValue(zeile, "Vorname"))

            ' The delete button acts on the clicked row, so the row is clicked with the mouse
            ' first.
            Zeilenklick(ansicht.GridControl1, zeile)
            ' The first confirmation is answered with Cancel, and its text must name the user. The
            ' row count afterwards shows that nothing was deleted.
            Using m As New Meldungen(DialogResult.Cancel)
                ansicht.BarButtonItemLöschen.PerformClick()
                Assert.Contains(m.Texte, Function(t) t.Contains(name))
            End Using
            Assert.Equal(1, CInt(Abfrage("select count(*) from Benutzer where Id = @p0", id)))

            ' This time the confirmation is answered with OK. Assert.Single shows that exactly one
            ' message is raised, even though the user still has a profile and an assignment.
            Using m As New Meldungen(DialogResult.OK)
                ansicht.BarButtonItemLöschen.PerformClick()
                Assert.Single(m.Texte)
            End Using
            ' The grid is refilled after the delete: the deleted user is gone, while user 1 is
            ' still listed, so the list was not simply cleared.
            Assert.Equal(-1, ZeileMit(ansicht.GridView1, "Nachname", name))
            Assert.True(ZeileMit(ansicht.GridView1, "Id", 1) >= 0)
        End Using
        ' These checks run on the database after the view is disposed. The user row and both
        ' dependent rows must be gone.
        Assert.Equal(0, CInt(Abfrage("select count(*) from Benutzer where Id = @p0", id)))
        Assert.Equal(0, CInt(Abfrage("select count(*) from UserProfilMembers where user_id = @p0", id)))
        Assert.Equal(0, CInt(Abfrage("select count(*) from UserBearbeiter where Benutzer_ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub AnlageB_KenntnisnahmeNurSolangeOffen_StempeltDieGeklickteZeile()
        ' The full GUID keeps this title unique, and the row without a work aid uses the same
        ' title plus " ohne".
        Dim titel As String = "Pflicht B " & Guid.NewGuid().ToString("N")
        Dim ah As Integer = NeueArbeitshilfe(titel)
        ' B.1 is linked to a new work aid, while B.2 has ArbeitshilfeID 0. Both rows start with
        ' Kenntnisnahme 0.
        Abfrage("insert into TreeViewIxleRenAnlageB (Referenz, Titel, Sichtbar, ArbeitshilfeID, Kenntnisnahme, Information_GL) values ('B.1', @p0, 1, @p1, 0, 0)", titel, ah)
        Abfrage("insert into TreeViewIxleRenAnlageB (Referenz, Titel, Sichtbar, ArbeitshilfeID, Kenntnisnahme, Information_GL) values ('B.2', @p0, 1, 0, 0, 0)", titel & " ohne")

        ' Meldungen is created without an answer. Any message that appears would land in m.Texte,
        ' which must stay empty until the end.
        Using m As New Meldungen, ansicht As New UCAnlageB, host As Form = Zeige(ansicht)
            ' reloadGridView fills the banded view with the rows inserted above.
            ansicht.reloadGridView()
            Dim view As ColumnView = ansicht.BandedGridView1
            Dim zeile As Integer = ZeileMit(view, "Titel", titel)
            Dim andere As Integer = ZeileMit(view, "Titel", titel & " ohne")

            ' The right click must focus the row under the pointer. The popup's item link at index
            ' 5 is visible while the row is still unacknowledged.
            Rechtsklick(ansicht.GridControl1, zeile)
            Assert.Equal(zeile, view.FocusedRowHandle)
            Assert.True(ansicht.PopupMenu1.ItemLinks(5).Visible)
            ' The acknowledgement stamps the focused row, and the grid cell changes without a
            ' reload.
            ansicht.BarButtonItemKenntnisnahme.PerformClick()
            Assert.True(CBool(view.GetRowCellValue(zeile, "Kenntnisnahme")))

            ' Acknowledged: the menu no longer offers it.
            Rechtsklick(ansicht.GridControl1, andere)
            ' Right-clicking the other row first moves the focus away. The menu for zeile is then
            ' built again from its acknowledged state, and the link at index 5 is hidden.
            Rechtsklick(ansicht.GridControl1, zeile)
            Assert.False(ansicht.PopupMenu1.ItemLinks(5).Visible)
            Assert.Empty(m.Texte)
        End Using
        ' In the table only the clicked row is acknowledged, and the " ohne" row still has 0. This
        ' shows the stamp went to the right row.
        Assert.True(CBool(Abfrage("select Kenntnisnahme from TreeViewIxleRenAnlageB where Titel = @p0", titel)))
        Assert.False(CBool(Abfrage("select Kenntnisnahme from TreeViewIxleRenAnlageB where Titel = @p0", titel & " ohne")))
    End Sub

    <Fact>
    Public Sub AnlageA_KontrolleErfolgt_StempeltZeileUndAlleVierTabellen()
        Dim titel As String = "Pflicht A " & Guid.NewGuid().ToString("N")
        ' One work aid, ah, is linked to a row in each of the three tree tables. That is how a
        ' single Kontrolle can reach all of them.
        Dim ah As Integer = NeueArbeitshilfe(titel)
        Abfrage("insert into TreeViewIxleRen (Referenz, Titel, Sichtbar, ArbeitshilfeID) values ('A.1', @p0, 1, @p1)", titel, ah)
        Abfrage("insert into TreeViewIxleRenAnlageB (Referenz, Titel, Sichtbar, ArbeitshilfeID, Kenntnisnahme, Information_GL) values ('A.1', @p0, 1, @p1, 0, 0)", titel, ah)
        Abfrage("insert into TreeViewIxleRenAnlageA (Referenz, Titel, Sichtbar, ArbeitshilfeID, hatCBExtern) values ('A.1', @p0, 1, @p1, 1)", titel, ah)

        Using m As New Meldungen, ansicht As New UCAnlageA, host As Form = Zeige(ansicht)
            ansicht.reloadGridView()
            Dim view As ColumnView = ansicht.BandedGridView1
            Dim zeile As Integer = ZeileMit(view, "Titel", titel)
            Rechtsklick(ansicht.GridControl1, zeile)
            Assert.Equal(zeile, view.FocusedRowHandle)
            ' Kontrolle stamps the focused row with the user name and the current time.
            ansicht.BarButtonItemKontrolle.PerformClick()
            Assert.Equal("admin", view.GetRowCellValue(zeile, "Kontrolle durch"))
            ' Only the date part is compared, because the stamp carries a time of day.
            Assert.Equal(Date.Today, CDate(view.GetRowCellValue(zeile, "Kontrolle am")).Date)
            Assert.Empty(m.Texte)
        End Using
        ' The stamp also reaches Arbeitshilfen, in [Kontrolle von], and every tree-table row with
        ' ArbeitshilfeID ah, in [Kontrolle durch] and [Kontrolle am].
        Assert.Equal("admin", Abfrage("select [Kontrolle von] from Arbeitshilfen where ID = @p0", ah))
        ' The table name is concatenated into the SQL because a parameter cannot name a table. The
        ' names come from this fixed array.
        For Each tabelle As String In {"TreeViewIxleRen", "TreeViewIxleRenAnlageA", "TreeViewIxleRenAnlageB"}
            Assert.Equal("admin", Abfrage("select [Kontrolle durch] from " & tabelle & " where ArbeitshilfeID = @p0", ah))
            Assert.Equal(Date.Today, CDate(Abfrage("select [Kontrolle am] from " & tabelle & " where ArbeitshilfeID = @p0", ah)).Date)
        Next
    End Sub

    <Fact>
    Public Sub Einheiten_BearbeitenZeigtPlzUndOrtWieGespeichert()
        ' The identifier keeps the names unique. Nr 98 marks this test's rows so the final delete
        ' can find them.
        Dim kennung As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' There are two places, one of them with a space in its name, and both get the PLZ 12345.
        Dim orte = {"Musterstadt", "Bad Bramstedt"}
        For Each ort In orte
            ' One Einheit is inserted for each place, named "<place> <identifier>".
            Abfrage("insert into Einheit (Nr, Name, PLZ, Ort) values (98, @p0, '12345', @p1)", ort & " " & kennung, ort)
        Next
        ' The second one has no sector, address or notes.
        Abfrage("update Einheit set Branche = NULL, Adresse = NULL, Notizen = NULL where Name = @p0", orte(1) & " " & kennung)
        ' For each Einheit the test clicks its row, presses Bearbeiten, records what the edit
        ' dialog shows, and cancels it.
        Using m As New Meldungen, ansicht As New UCGesellschaftenListe, host As Form = Zeige(ansicht)
            For Each ort In orte
                Zeilenklick(ansicht.GridControl1, ZeileMit(ansicht.GridView1, "Name", ort & " " & kennung))
                Dim gezeigt As String = Nothing
                ' As used here, MitDialog runs the first action and hands the frmEditGesellschaft
                ' it opens to the second, as f.
                StartTests.MitDialog(Of frmEditGesellschaft)(Sub() ansicht.BtnEdit.PerformClick(),
                                                             Sub(f)
                                                                 gezeigt = f.TextEditPLZ.Text & "|" & f.TextEditOrt.Text
                                                                 ' Cancel closes the dialog without saving anything.
                                                                 f.DialogResult = DialogResult.Cancel
                                                             End Sub)
                ' The expected values are "12345|Musterstadt" and then "12345|Bad Bramstedt". The
                ' second proves that NULL Branche, Adresse and Notizen still let PLZ and Ort be
                ' shown.
                Assert.Equal("12345|" & ort, gezeigt)
            Next
            Assert.Empty(m.Texte)
        End Using
        ' Deletes every Einheit with Nr 98, including leftovers from earlier runs.
        Abfrage("delete from Einheit where Nr = 98")
    End Sub

    ' ---- what the tests of both classes share: a host window, rows and clicks as a user makes them ----

    Friend Shared Function Zeige(ansicht As Control) As Form
        ' The host window has a fixed size and a manual position.
        Dim host As New Form With {.Width = 1500, .Height = 900, .StartPosition = FormStartPosition.Manual}
        ansicht.Dock = DockStyle.Fill
        host.Controls.Add(ansicht)
        host.Show()
        ' DoEvents processes the messages queued by Show, such as handle creation and layout,
        ' before the test reads the view.
        Application.DoEvents()
        ' The caller owns the form. Disposing it also disposes the view docked inside it.
        Return host
    End Function

    ''' <summary>
    ''' A work aid in Arbeitshilfen with every column the program reads when it loads one.
    ''' </summary>
    Friend Shared Function NeueArbeitshilfe(name As String) As Integer
        ' Returns the new ID. Daten gets a three-byte placeholder, and the other columns get fixed
        ' values.
        Return CInt(Abfrage("insert into Arbeitshilfen (Daten, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, VersionUp, VersionLo, Kommentar, [Erstellt von], ID_Orginal, ParentIDRef, Intervall) " &
                            "values (@p0, @p1, 0, 'test', '1', '.docx', GETDATE(), 1, 0, '', 'admin', 0, 0, 3); select SCOPE_IDENTITY()", New Byte() {1, 2, 3}, name))
    End Function

    ''' <summary>
    ''' Values are compared as strings, so an Integer wert matches a cell holding 1L or 1S. Nothing
    ''' and DBNull cells both become "". The result is the first matching row handle, or -1 if none
    ''' matches.
    ''' </summary>
    Friend Shared Function ZeileMit(view As ColumnView, feld As String, wert As Object) As Integer
        For zeile As Integer = 0 To view.RowCount - 1
            If Convert.ToString(view.GetRowCellValue(zeile, feld)) = Convert.ToString(wert) Then Return zeile
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Single throws unless the GridControl holds exactly one DataGridView among its child
    ''' controls.
    ''' </summary>
    Private Shared Function Tabelle(gitter As GridControl) As DataGridView
        Return gitter.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>
    ''' Looks up a non-public instance method by name and by the argument's exact runtime type, then
    ''' calls it. This raises the protected On... handlers as real input would.
    ''' </summary>
    Private Shared Sub Rufe(ziel As Object, typ As Type, methode As String, argument As Object)
        typ.GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {argument.GetType()}, Nothing).Invoke(ziel, {argument})
    End Sub

    ''' <summary>
    ''' Returns the leftmost visible column: visible columns are ordered by DisplayIndex, and the
    ''' first one's Index in Columns is returned, which can differ from its display position.
    ''' </summary>
    Private Shared Function ErsteSpalte(dgv As DataGridView) As Integer
        Return dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First().Index
    End Function

    ''' <summary>
    ''' A left click on the row: mouse down, click on the cell, click on the grid.
    ''' </summary>
    Friend Shared Sub Zeilenklick(gitter As GridControl, zeile As Integer)
        ' The cell events are raised in the order a real click produces them: mouse down and mouse
        ' click on the cell, then the control's Click. A handler that focuses the row on any of
        ' these events runs.
        Dim dgv As DataGridView = Tabelle(gitter)
        ' Left button, one click, at (5, 5) inside the cell.
        Dim maus As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        Rufe(dgv, GetType(DataGridView), "OnCellMouseDown", New DataGridViewCellMouseEventArgs(ErsteSpalte(dgv), zeile, 5, 5, maus))
        Rufe(dgv, GetType(DataGridView), "OnCellMouseClick", New DataGridViewCellMouseEventArgs(ErsteSpalte(dgv), zeile, 5, 5, maus))
        Rufe(dgv, GetType(Control), "OnClick", EventArgs.Empty)
        ' Lets the grid handle the messages that the events queued.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A right click on the row: the mouse is released over its first cell.
    ''' </summary>
    Friend Shared Sub Rechtsklick(gitter As GridControl, zeile As Integer)
        Dim dgv As DataGridView = Tabelle(gitter)
        ' Scrolls the row to the top. GetCellDisplayRectangle returns an empty rectangle for a
        ' cell that is not displayed.
        dgv.FirstDisplayedScrollingRowIndex = zeile
        Application.DoEvents()
        Dim zelle As System.Drawing.Rectangle = dgv.GetCellDisplayRectangle(ErsteSpalte(dgv), zeile, False)
        ' The release lands 3 pixels inside the cell, in DataGridView coordinates. For example, a
        ' cell at (40, 22) gets the release at (43, 25).
        Rufe(dgv, GetType(Control), "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, zelle.X + 3, zelle.Y + 3, 0))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A mouse press on the node's row, after the node is scrolled into view; a left press also
    ''' focuses it, as the tree does.
    ''' </summary>
    Friend Shared Sub Knotenklick(baum As TreeList, knoten As TreeListNode, Optional taste As MouseButtons = MouseButtons.Left)
        ' A depth-first search with an explicit stack looks for the TreeNode whose Tag is knoten.
        ' The TreeList is cast to TreeView to reach those nodes.
        Dim zeile As TreeNode = Nothing
        Dim offen As New Stack(Of TreeNode)(DirectCast(baum, TreeView).Nodes.Cast(Of TreeNode)())
        ' The search stops at the first match. Otherwise every node's children are pushed, so the
        ' whole tree is searched.
        While zeile Is Nothing AndAlso offen.Count > 0
            Dim tn As TreeNode = offen.Pop()
            If tn.Tag Is knoten Then zeile = tn
            For Each kind As TreeNode In tn.Nodes
                offen.Push(kind)
            Next
        End While
        ' If no node carries knoten as its Tag, zeile is still Nothing here and this call throws a
        ' NullReferenceException.
        zeile.EnsureVisible()
        Application.DoEvents()
        ' Only a left press sets FocusedNode before the event; a right press leaves the focus
        ' where it was.
        If taste = MouseButtons.Left Then baum.FocusedNode = knoten
        ' The press lands 5 pixels right of and 3 pixels below the node's top-left corner, in the
        ' tree's coordinates.
        Rufe(baum, GetType(Control), "OnMouseDown", New MouseEventArgs(taste, 1, zeile.Bounds.X + 5, zeile.Bounds.Y + 3, 0))
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' The views that build trees from ID/ParentID (board, board customisation, assignment of work
''' aids): the nodes shown, the branch MyNodesOperation collects for an action on the clicked or
''' focused node, and the expanded and focused nodes that TreeListViewState keeps across a refill.
''' </summary>
Public Class BaumAnsichtenTests
    Implements IDisposable

    ''' <summary>
    ''' Same login handling as GitterAnsichtenTests: the previous state is kept, admin is logged in
    ''' for the test, and the previous state is restored in Dispose.
    ''' </summary>
    Private ReadOnly _vorherBenutzer As Benutzer = frmStart.angemeldeterBenutzer
    Private ReadOnly _vorherEinheit As Einheit = frmStart.angemeldeteEinheit
    Private ReadOnly _benutzer As New Benutzer
    ''' <summary>
    ''' The identifier goes into every title, so the nodes of this run can be told apart from
    ''' others.
    ''' </summary>
    Private ReadOnly _kennung As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New()
        _benutzer.ladeBenutzer(1, "admin")
        frmStart.angemeldeterBenutzer = _benutzer
        frmStart.angemeldeteEinheit = New Einheit(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _benutzer.abmelden()
        frmStart.angemeldeterBenutzer = _vorherBenutzer
        frmStart.angemeldeteEinheit = _vorherEinheit
    End Sub

    ''' <summary>
    ''' A board row (TreeViewIxleRen) with the flags the board views read set.
    ''' </summary>
    Private Function Boardzeile(parent As Object, referenz As String) As Integer
        ' Returns the new ID. For example, referenz "1.1" gives the Titel "Punkt 1.1 " plus the
        ' identifier and the Reihenfolge "999.1.1". Parent 0 makes the row a top-level point.
        Return CInt(Abfrage("insert into TreeViewIxleRen (ParentID, Referenz, Titel, Sichtbar, ArbeitshilfeID, RefTCMSAHID, isBold, NAVorhanden, KontrolleVorhanden, NettoRisikoVorhanden, istSchreibgeschuetzt, Reihenfolge) " &
                            "values (@p0, @p1, @p2, 1, 0, 0, 0, 0, 0, 0, 0, @p3); select SCOPE_IDENTITY()", parent, referenz, "Punkt " & referenz & " " & _kennung, "999." & referenz))
    End Function

    <Fact>
    Public Sub Board_BaumAusIdUndParentId_NachAktualisierenMitNeuenZeilen()
        ' Four levels are chained through ParentID.
        Dim wurzel As Integer = Boardzeile(0, "1")
        Dim kind As Integer = Boardzeile(wurzel, "1.1")
        Dim enkel As Integer = Boardzeile(kind, "1.1.1")
        Dim urenkel As Integer = Boardzeile(enkel, "1.1.1.1")

        Using m As New Meldungen, ansicht As New UCIxleRen, host As Form = GitterAnsichtenTests.Zeige(ansicht)
            Dim baum As TreeList = ansicht.TreeList1
            ' FindNodeByKeyID looks a node up by its ID. The ID of each node's ParentNode must
            ' equal the row's ParentID.
            Dim k As TreeListNode = baum.FindNodeByKeyID(kind)
            Assert.Equal(wurzel, CInt(k.ParentNode.GetValue("ID")))
            Assert.Equal(kind, CInt(baum.FindNodeByKeyID(enkel).ParentNode.GetValue("ID")))
            Assert.Equal("Punkt 1.1 " & _kennung, k.GetValue("Titel"))
            ' Opened to level 2: the root, its child and the grandchild are open.
            Assert.True(baum.FindNodeByKeyID(wurzel).Expanded AndAlso k.Expanded AndAlso baum.FindNodeByKeyID(enkel).Expanded)

            ' While the view is open, a child is added and the great-grandchild is deleted.
            ' reloadTreelist has to reflect both changes.
            Dim neu As Integer = Boardzeile(kind, "1.1.2")
            Abfrage("delete from TreeViewIxleRen where ID = @p0", urenkel)
            ansicht.reloadTreelist()
            Assert.Equal(kind, CInt(baum.FindNodeByKeyID(neu).ParentNode.GetValue("ID")))
            Assert.Null(baum.FindNodeByKeyID(urenkel))
            ' kind stays expanded across the reload.
            Assert.True(baum.FindNodeByKeyID(kind).Expanded)
            Assert.Empty(m.Texte)
        End Using
    End Sub

    <Fact>
    Public Sub Board_BearbeitenOeffnetDasVerknuepfteArbeitspapier()
        ' Creates a work paper whose document, built by DokumentTests.Docx, contains "Board " plus
        ' the identifier.
        Dim papier As Integer = CInt(Abfrage("insert into Arbeitshilfen_IxleRen (Daten, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, VersionUp, VersionLo, Kommentar, [Erstellt am], [Erstellt von], istFreigegeben, ParentIDRef, ID_Orginal, InhaltSuche) " &
                                             "values (@p0, @p1, 0, @p1, '1.1', '.docx', getdate(), 1, 0, '', getdate(), 'admin', 1, 0, 0, ''); select SCOPE_IDENTITY()",
                                             DokumentTests.Docx("Board " & _kennung, {}), "Board " & _kennung))
        Dim zeile As Integer = Boardzeile(0, "3")
        ' The board row points to the paper through RefTCMSAHID.
        Abfrage("update TreeViewIxleRen set RefTCMSAHID = @p0 where ID = @p1", papier, zeile)
        ' A closed document window leaves the main window's list of open documents.
        Dim hauptfenster As frmStart = IxleRen.My.MyProject.Forms.frmStart
        If hauptfenster.myOpenWord Is Nothing Then hauptfenster.myOpenWord = New List(Of FrmWord)

        Using m As New Meldungen, ansicht As New UCIxleRen, host As Form = GitterAnsichtenTests.Zeige(ansicht)
            ' The left click focuses the node, and Bearbeiten acts on the focused node.
            GitterAnsichtenTests.Knotenklick(ansicht.TreeList1, ansicht.TreeList1.FindNodeByKeyID(zeile))
            ansicht.BarButtonItemEdit.PerformClick()
            ' The FrmWord opened last is the one Bearbeiten has just opened.
            Dim word As FrmWord = Application.OpenForms.OfType(Of FrmWord)().Last()
            Assert.Contains("Board " & _kennung, word.RichEditControl1.Document.GetText(word.RichEditControl1.Document.Range))
            ' The window is closed inside the Using block, before the view is disposed.
            word.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BoardAnpassen_PunktAusblendenTrifftDenZweig_AnsichtBleibtBeimNeuladen()
        ' Six rows form two branches under the root: kind with its descendants, and geschwister
        ' with nichte. Only kind gets a work aid.
        Dim wurzel As Integer = Boardzeile(0, "2")
        Dim kind As Integer = Boardzeile(wurzel, "2.1")
        Dim enkel As Integer = Boardzeile(kind, "2.1.1")
        Dim urenkel As Integer = Boardzeile(enkel, "2.1.1.1")
        Dim geschwister As Integer = Boardzeile(wurzel, "2.2")
        Dim nichte As Integer = Boardzeile(geschwister, "2.2.1")
        Abfrage("update TreeViewIxleRen set ArbeitshilfeID = @p0 where ID = @p1", GitterAnsichtenTests.NeueArbeitshilfe("Board " & _kennung), kind)

        Using m As New Meldungen, ansicht As New UCIxleRen_EDIT, host As Form = GitterAnsichtenTests.Zeige(ansicht)
            Dim baum As TreeList = ansicht.TreeList1
            Assert.Equal(wurzel, CInt(baum.FindNodeByKeyID(kind).ParentNode.GetValue("ID")))
            Assert.Equal(kind, CInt(baum.FindNodeByKeyID(enkel).ParentNode.GetValue("ID")))

            ' Hiding acts on the focused node.
            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(kind))
            ansicht.BarButtonItemUnVisibleRow.PerformClick()
            ' Reads the Sichtbar value of a row from the database.
            Dim sichtbar = Function(id As Integer) CBool(Abfrage("select Sichtbar from TreeViewIxleRen where ID = @p0", id))
            Assert.False(sichtbar(kind))
            ' The descendants are hidden along with kind, while the root, the sibling and the
            ' niece stay visible.
            Assert.False(sichtbar(enkel) OrElse sichtbar(urenkel))
            Assert.True(sichtbar(wurzel) AndAlso sichtbar(geschwister) AndAlso sichtbar(nichte))
            ' The tree's own values follow without a reload.
            Assert.False(CBool(baum.FindNodeByKeyID(enkel).GetValue("Sichtbar")))
            ' The focus stays on the node the action was applied to.
            Assert.Equal(kind, CInt(baum.FocusedNode.GetValue("ID")))

            ' "Punkt einblenden" shows the branch again and opens no work aid.
            Dim fenster As Integer = Application.OpenForms.OfType(Of FrmWord)().Count()
            ansicht.BarButtonItemVisibleRow.PerformClick()
            ' The great-grandchild is shown again too, so the whole branch is affected.
            Assert.True(sichtbar(kind) AndAlso sichtbar(urenkel))
            Assert.Equal(fenster, Application.OpenForms.OfType(Of FrmWord)().Count())

            ' Refill: the nodes are new, but the closed branch stays closed and the focus stays.
            baum.FindNodeByKeyID(geschwister).Expanded = False
            ' Collapsing geschwister by hand and focusing enkel gives the reload a state it has to
            ' carry over.
            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(enkel))
            Dim vorher As TreeListNode = baum.FocusedNode
            ansicht.reloadTreelist()
            ' NotSame shows that the nodes were rebuilt, so the focus and expansion are restored
            ' by ID rather than by object.
            Assert.NotSame(vorher, baum.FocusedNode)
            Assert.Equal(enkel, CInt(baum.FocusedNode.GetValue("ID")))
            Assert.False(baum.FindNodeByKeyID(geschwister).Expanded)
            Assert.True(baum.FindNodeByKeyID(kind).Expanded)

            ' "Zeile löschen": a point with sub-points is refused, a leaf is deleted.
            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(geschwister))
            ' geschwister still has nichte below it, so the delete is refused.
            ansicht.BarButtonItemDeleteRow.PerformClick()
            ' m.Texte holds only this message, so none of the earlier steps raised one.
            Assert.Equal({"Bitte vorher alle Unterpunkte löschen"}, m.Texte)
            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(nichte))
            ' nichte is a leaf and is deleted, both from the tree and from the database.
            ansicht.BarButtonItemDeleteRow.PerformClick()
            Assert.Null(baum.FindNodeByKeyID(nichte))
            ' The parent remains.
            Assert.NotNull(baum.FindNodeByKeyID(geschwister))
        End Using
        Assert.Equal(0, CInt(Abfrage("select count(*) from TreeViewIxleRen where ID = @p0", nichte)))
        Assert.Equal(1, CInt(Abfrage("select count(*) from TreeViewIxleRen where ID = @p0", geschwister)))
    End Sub

    <Fact>
    Public Sub ArbeitshilfenZuordnen_SichtbarMitVorfahren_UnsichtbarNurDerZweig()
        ' A new user with the surname "Zuordnung " plus the identifier.
        Dim benutzer As Integer = CInt(Abfrage("insert into Benutzer (Vorname, Nachname, kuerzel) values ('Zora', @p0, 'zz'); select SCOPE_IDENTITY()", "Zuordnung " & _kennung))
        ' TreeView IDs are given explicitly and follow the current maximum, or 0 on an empty
        ' table. For example, a maximum of 57 gives 58, 59, 60 and 61.
        Dim naechste As Integer = CInt(Abfrage("select coalesce(max(ID), 0) from TreeView")) + 1
        Dim ordner As Integer = naechste, unterordner As Integer = naechste + 1, datei As Integer = naechste + 2, andere As Integer = naechste + 3
        ' Each pair is {ID, ParentID}: ordner is at the top, unterordner and andere sit under
        ' ordner, and datei sits under unterordner. Parents are inserted before their children.
        For Each knoten In {({ordner, 0}), ({unterordner, ordner}), ({datei, unterordner}), ({andere, ordner})}
            Abfrage("insert into TreeView (ID, ParentID, Titel, ListimageUrl, ArbeitshilfeID, istSichtbar, istSchreibgeschuetzt) values (@p0, @p1, @p2, 0, 0, 1, 0)", knoten(0), knoten(1), "Ordner " & knoten(0) & " " & _kennung)
        Next

        Using m As New Meldungen, ansicht As New UCArbeitshilfeZuordnen, host As Form = GitterAnsichtenTests.Zeige(ansicht)
            ' Clicking the user's row loads the tree for that user.
            GitterAnsichtenTests.Zeilenklick(ansicht.GridControl1, GitterAnsichtenTests.ZeileMit(ansicht.GridView1, "Id", benutzer))
            Dim baum As TreeList = ansicht.TreeListGARRIBEXEdit
            Assert.Equal(unterordner, CInt(baum.FindNodeByKeyID(datei).ParentNode.GetValue("ID")))
            ' Before any assignment, datei shows istSichtbar 0 for this user.
            Assert.Equal(0, CInt(baum.FindNodeByKeyID(datei).GetValue("istSichtbar")))

            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(unterordner))
            ' VISIBLE on unterordner assigns it, its descendant datei and its ancestor ordner, but
            ' not the sibling andere, giving {1, 1, 1, 0}.
            ansicht.BarButtonItemVISIBLE.PerformClick()
            ' Counts the UserArbeitshilfen rows for this user and node; 1 means the node is
            ' assigned.
            Dim zugeordnet = Function(id As Integer) CInt(Abfrage("select count(*) from UserArbeitshilfen where benutzer_id = @p0 and treeviewDateienAH_id = @p1", benutzer, id))
            Assert.Equal({1, 1, 1, 0}, {ordner, unterordner, datei, andere}.Select(zugeordnet))
            Assert.Equal(1, CInt(baum.FindNodeByKeyID(datei).GetValue("istSichtbar")))
            Assert.Equal(unterordner, CInt(baum.FocusedNode.GetValue("ID")))

            GitterAnsichtenTests.Knotenklick(baum, baum.FindNodeByKeyID(unterordner))
            ' UNVISIBLE removes only the branch, unterordner and datei. The ancestor keeps its
            ' assignment, giving {1, 0, 0, 0}.
            ansicht.BarButtonItemUNVISIBLE.PerformClick()
            Assert.Equal({1, 0, 0, 0}, {ordner, unterordner, datei, andere}.Select(zugeordnet))
            Assert.Equal(0, CInt(baum.FindNodeByKeyID(datei).GetValue("istSichtbar")))
            Assert.Empty(m.Texte)
        End Using
        ' Assignments are deleted before the user row. The TreeView rows stay in the table.
        Abfrage("delete from UserArbeitshilfen where benutzer_id = @p0", benutzer)
        Abfrage("delete from Benutzer where Id = @p0", benutzer)
    End Sub
End Class
