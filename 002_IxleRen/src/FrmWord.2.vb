' Hosts a rich-text editor for a working paper, a template or a handbook entry and ties it to
' their stored records. Opening a file snapshots the checkbox states. Saving writes the file,
' marks changed boxes with comments when change tracking is on, copies checkbox answers and
' external contact data into the paper, and after the save dialog pushes the text to search and
' the database. Header DOCVARIABLE fields are filled from the paper's creator, editor and reviewer
' data each time they are recalculated. The _schliessen flag set by the save dialog makes the form
' close itself when it is next activated or focused, and closing unlocks the paper.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Dialogs
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraRichEdit
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010.Base
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.ToolbarForm

Partial Public Class FrmWord
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Whichever of the paper, template and handbook references is set decides what the save
    ''' handler writes and which list it refreshes afterwards.
    ''' </summary>
    Dim _myArbeitspapier As Arbeitshilfe
    Dim _myUCTCMSArbeitsplatz As UCTCMSArbeitsplatz
    Dim _myUCIxleRenz_edit As UCIxleRen_EDIT
    Dim _myUCIxleRenz As UCIxleRen
    Dim _myVorlage As Vorlage
    Dim _meineVorlagenListe As UCVorlagen
    Dim _meineUCTCMSTreeViewDateien As UCTCMSEdit
    Dim _myArbeitspapier_Handbuch As Arbeitshilfe_Handbuch
    ''' <summary>
    ''' Copies character and paragraph formatting from the range held in sourceSelectedRange onto
    ''' the current selection. The editor's BeginUpdate/EndUpdate pair keeps the control from
    ''' redrawing between the steps.
    ''' </summary>
    Private Sub ApplyFormatToSelectedText()
        ' Get the ranges of the document and the selection
        Dim sourceRange As DocumentRange = RichEditControl1.Document.Selection

        ' Begin update the document
        RichEditControl1.BeginUpdate()

        ' Both ranges are opened as sub-documents before any properties are read. Each Begin call
        ' is closed in reverse order further down, so the edits are committed together.
        Dim sourceSubDocument As SubDocument = sourceRange.BeginUpdateDocument()
        Dim selectedSubDocument As SubDocument = sourceSelectedRange.BeginUpdateDocument()

        ' Assign the char properties
        Dim sourceCharacterProperties As CharacterProperties = sourceSubDocument.BeginUpdateCharacters(sourceRange)
        Dim selectedCharacterProperties As CharacterProperties = selectedSubDocument.BeginUpdateCharacters(sourceSelectedRange)
        ' Assign overwrites the selection's properties with those of the stored range.
        sourceCharacterProperties.Assign(selectedCharacterProperties)
        selectedSubDocument.EndUpdateCharacters(selectedCharacterProperties)
        sourceSubDocument.EndUpdateCharacters(sourceCharacterProperties)

        ' Assign the paragraph properties
        Dim sourceParagraphProperties As ParagraphProperties = sourceSubDocument.BeginUpdateParagraphs(sourceRange)
        Dim selectedParagraphProperties As ParagraphProperties = selectedSubDocument.BeginUpdateParagraphs(sourceSelectedRange)
        sourceParagraphProperties.Assign(selectedParagraphProperties)
        selectedSubDocument.EndUpdateParagraphs(selectedParagraphProperties)
        sourceSubDocument.EndUpdateParagraphs(sourceParagraphProperties)

        ' Apply changes
        sourceSelectedRange.EndUpdateDocument(selectedSubDocument)
        sourceRange.EndUpdateDocument(sourceSubDocument)
        RichEditControl1.EndUpdate()
    End Sub
    ''' <summary>
    ''' Loads the handbook entry's stored content as OpenXml. Unlike DateiÖffnen, it does not set
    ''' bookmark display or take a checkbox snapshot.
    ''' </summary>
    Private Sub DateiÖffnen_Handbuch()
        RichEditControl1.LoadDocument(_myArbeitspapier_Handbuch.Daten, DocumentFormat.OpenXml)
    End Sub
    Private Sub DateiÖffnen(ByVal myPfad As String)

        ' A missing path leaves the current document in place, but the bookmark settings and
        ' checkbox snapshot below are still applied to it.
        If System.IO.File.Exists(myPfad) Then
            RichEditControl1.LoadDocument(myPfad, DocumentFormat.OpenXml)
        End If
        RichEditControl1.Options.Bookmarks.Color = System.Drawing.Color.Red
        RichEditControl1.Options.Bookmarks.Visibility = RichEditBookmarkVisibility.Visible

        chk_stand.Clear()
        Dim mynr As Integer = 0
        ' Snapshots each checkbox's state under a unique key so the save can tell which answers
        ' changed. Boxes without the "GARRIBEX_" prefix are renamed to their position among all
        ' checkboxes, so the third box becomes "2". Two boxes with the same GARRIBEX_ name make
        ' Dictionary.Add throw.
        For Each field As FormField In RichEditControl1.Document.FormFields
            Dim cb As CheckBox = DirectCast(field, CheckBox)
            If cb IsNot Nothing Then
                If Not cb.Name.StartsWith("GARRIBEX_") Then
                    cb.Name = mynr.ToString
                End If
                chk_stand.Add(cb.Name, cb.DefaultState)
                mynr += 1
            End If
        Next

        ' The rename loop above changes the document, so the flag is reset here. Otherwise the
        ' close prompt would fire for a file the user never edited.
        RichEditControl1.Modified = False

    End Sub

    Private Sub FrmWord_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If _myArbeitspapier IsNot Nothing Then

            ' The workplace list is refreshed before the paper is unlocked below.
            If _myUCTCMSArbeitsplatz IsNot Nothing Then
                _myUCTCMSArbeitsplatz.RefreshListbyAH(_myArbeitspapier)
            End If

            ' The paper is unlocked after the user is asked, unless the close is cancelled. The prompt
            ' appears only for an editable, modified document whose status is "geöffnet".
            If RichEditControl1.ReadOnly = True Then
                e.Cancel = False
            Else
                If RichEditControl1.Modified = True And _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet Then
                    Dim auswahl As MsgBoxResult = MsgBox("Die Datei ohne Änderungen schließen?", MsgBoxStyle.OkCancel, "Achtung")
                    If auswahl = MsgBoxResult.Ok Then
                        e.Cancel = False
                    Else
                        e.Cancel = True
                    End If
                End If
            End If
            If Not e.Cancel Then _myArbeitspapier.entsperreAP()

        End If
    End Sub
    ''' <summary>
    ''' Runs each time a document variable is evaluated. It first forces the GARRIBEX_KN boxes from the
    ''' paper's flags. KN_NA is checked when NW_N or NW_NA is set. KN_N is checked only when NW_J is
    ''' set and KN_J is not.
    ''' </summary>
    Private Sub RichEditControl1_CalculateDocumentVariable(sender As Object, e As CalculateDocumentVariableEventArgs) Handles RichEditControl1.CalculateDocumentVariable
        If _myArbeitspapier Is Nothing Then Exit Sub
        For Each field As FormField In RichEditControl1.Document.FormFields
            Dim cb As CheckBox = DirectCast(field, CheckBox)

            If cb IsNot Nothing Then

                Select Case cb.Name
                    Case "GARRIBEX_KN_NA"
                        If _myArbeitspapier.GARRIBEX_NW_N Or _myArbeitspapier.GARRIBEX_NW_NA Then
                            cb.DefaultState = True
                        Else
                            cb.DefaultState = False
                        End If
                    Case "GARRIBEX_KN_J"
                        If _myArbeitspapier.GARRIBEX_KN_J Then
                            cb.DefaultState = True
                        Else
                            cb.DefaultState = False
                        End If
                    Case "GARRIBEX_KN_N"
                        If _myArbeitspapier.GARRIBEX_NW_J And Not _myArbeitspapier.GARRIBEX_KN_J Then
                            cb.DefaultState = True
                        Else
                            cb.DefaultState = False
                        End If
                End Select

            End If
        Next

        ' UCase makes variable names match regardless of case. Any name not listed yields an empty
        ' value.
        Select Case UCase(e.VariableName)
            ' A new paper shows its creator. Otherwise the last editor is shown, but only when a
            ' creator is recorded at all.
            Case "TCMSERSTELLTVON"
                If _myArbeitspapier.Erstelltvon.Length > 0 Then

                    If _myArbeitspapier.IstNeu = True Then
                        e.Value = _myArbeitspapier.Erstelltvon
                    Else
                        e.Value = _myArbeitspapier.LetzteAenderungVON
                    End If
                Else
                    e.Value = ""
                End If
            ' The last-change date wins whenever a last editor is set. The creation date is used
            ' only as a fallback, and an empty creator gives an empty field.
            Case UCase("TCMSERSTELLTAM")
                If _myArbeitspapier.LetzteAenderungVON.Length > 0 Then
                    e.Value = _myArbeitspapier.LetzteAenderungAM.ToShortDateString
                Else
                    If _myArbeitspapier.Erstelltvon.Length > 0 Then
                        e.Value = _myArbeitspapier.ErstelltAm.ToShortDateString
                    Else
                        e.Value = ""
                    End If
                End If
            Case UCase("TCMSDURCHGESEHENVON")

                If _myArbeitspapier.Kontrollevon.Length > 0 Then
                    e.Value = _myArbeitspapier.Kontrollevon
                Else
                    e.Value = ""
                End If
            ' Both reviewer fields are driven by Kontrollevon, so clearing it (as BarButtonItem2
            ' does) blanks the date as well.
            Case UCase("TCMSDURCHGESEHENAM")

                If _myArbeitspapier.Kontrollevon.Length > 0 Then
                    e.Value = _myArbeitspapier.kontrolleAm.ToShortDateString

                Else
                    e.Value = ""
                End If
            Case Else
                e.Value = ""
        End Select

        ' Handled tells the control to use e.Value instead of its own variable lookup.
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Pushes the document's RTF text into the paper's search content. The ASCII round-trip turns
    ''' any non-ASCII character into "?". The Replace calls then turn the RTF Unicode escapes for
    ''' umlauts, ß and € back into literal characters, so a search for those letters can match.
    ''' </summary>
    Private Sub SpeichernInSuche()
        Dim doc As Document = RichEditControl1.Document
        doc.SelectAll()
        Dim rtf As String = doc.GetRtfText(doc.Range)
        RichEditControl1.DeselectAll()
        Dim mystr As String
        Dim myencoding As New System.Text.ASCIIEncoding
        Dim mybytes() As Byte = myencoding.GetBytes(rtf)
        mystr = myencoding.GetString(mybytes)
        mystr = mystr.ToString().Replace("\u252\'fc", Chr(252))
        mystr = mystr.ToString().Replace("\u220\'dc", "Ü")
        mystr = mystr.ToString().Replace("\u196\'c4", "Ä")
        mystr = mystr.ToString().Replace("\u228\'e4", "ä")
        mystr = mystr.ToString().Replace("\u214\'d6", "Ö")
        mystr = mystr.ToString().Replace("\u246\'f6", "ö")
        mystr = mystr.ToString().Replace("\u223\'df", "ß")
        mystr = mystr.ToString().Replace("\u8364\'80", "€")

        _myArbeitspapier.InhaltSuche = mystr
        _myArbeitspapier.UpdateInhaltSucheArbeitshilfen()

    End Sub
    ''' <summary>
    ''' Exits when no paper, template or handbook entry is attached. More than one can be handled in
    ''' a single click if several are set.
    ''' </summary>
    Private Sub FileSaveItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles FileSaveItem1.ItemClick
        Try
            Dim doc As Document = RichEditControl1.Document
            If _myArbeitspapier Is Nothing Then
                If _myVorlage Is Nothing Then
                    If _myArbeitspapier_Handbuch Is Nothing Then
                        Exit Sub
                    End If
                End If
            End If

            If _myArbeitspapier IsNot Nothing Then
                ' Only papers with a doc or docx extension are written. Any other extension ends
                ' the handler without saving or updating anything.
                If _myArbeitspapier.DateiEndung.ToLower = "doc" Or _myArbeitspapier.DateiEndung.ToLower = "docx" Then
                    RichEditControl1.Document.SaveDocument(_myArbeitspapier.DateiPfad, DocumentFormat.OpenXml)
                Else
                    Exit Sub
                End If

                Dim selRange As DocumentRange = RichEditControl1.Document.Selection
                ' A sub-document over the selection stays open while comments and fields are
                ' processed, and is closed just before the second save.
                Dim selSubDocument As SubDocument = selRange.BeginUpdateDocument()


                If doc.TrackChanges.Enabled = True Then
                    ' Each box whose state differs from the snapshot taken at open time gets a
                    ' "Geändert" comment. Boxes renamed to their position are compared by that
                    ' number.
                    For Each field As FormField In doc.FormFields
                        Dim cb As CheckBox = DirectCast(field, CheckBox)

                        If cb IsNot Nothing Then
                            If chk_stand.ContainsKey(cb.Name) Then
                                If chk_stand(cb.Name) <> cb.DefaultState Then

                                    Dim comment_range As DocumentRange = field.Range
                                    Dim comment_Text As String = "Geändert"
                                    doc.Comments.Create(comment_range, comment_Text, Date.Now)
                                End If
                            End If

                        End If
                    Next
                End If

                ' Only checked boxes set the matching flag. An unchecked box leaves a flag that
                ' was already True unchanged.
                For Each field As FormField In doc.FormFields
                    Dim cb As CheckBox = DirectCast(field, CheckBox)

                    If cb IsNot Nothing Then
                        Select Case cb.Name
                            Case "GARRIBEX_ZF_NA"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_ZF_NA = True
                            Case "GARRIBEX_ZF_J"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_ZF_J = True
                            Case "GARRIBEX_ZF_N"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_ZF_N = True
                            Case "GARRIBEX_NW_NA"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_NW_NA = True
                            Case "GARRIBEX_NW_J"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_NW_J = True
                            Case "GARRIBEX_NW_N"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_NW_N = True
                            Case "GARRIBEX_PE_NA"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_PE_NA = True
                            Case "GARRIBEX_PE_J"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_PE_J = True
                            Case "GARRIBEX_PE_N"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_PE_N = True
                            Case "GARRIBEX_BA_NA"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_BA_NA = True
                            Case "GARRIBEX_BA_J"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_BA_J = True
                            Case "GARRIBEX_BA_N"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_BA_N = True
                            Case "GARRIBEX_Intern"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_intern = True
                            Case "GARRIBEX_extern"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_extern = True
                            Case "GARRIBEX_details"
                                If cb.DefaultState = True Then _myArbeitspapier.GARRIBEX_details = True
                        End Select

                    End If
                Next
                'Füllt Daten für Externe Bereiche
                Dim tableCollection As ReadOnlyTableCollection = doc.Tables.Get(doc.Range)
                ' A two-column table with at least two rows whose first cell reads exactly "Name:"
                ' supplies the external name from row 0 and the contact person from row 1, column
                ' 1. If several tables match, the last one wins.
                For Each table As Table In tableCollection
                    If table.FirstRow.Cells.Count = 2 AndAlso table.Rows.Count >= 2 Then
                        Dim tableCell As TableCell = table(0, 0)
                        Dim mystr As String = doc.GetText(tableCell.ContentRange)
                        If mystr = "Name:" Then
                            tableCell = table(0, 1)
                            mystr = doc.GetText(tableCell.ContentRange)
                            _myArbeitspapier.ExternName = mystr
                            tableCell = table(1, 1)
                            mystr = doc.GetText(tableCell.ContentRange)
                            _myArbeitspapier.ExternAnsprechpartner = mystr
                        End If
                    End If

                Next

                selRange.EndUpdateDocument(selSubDocument)
                doc.SaveDocument(_myArbeitspapier.DateiPfad, DocumentFormat.OpenXml)
                ' The status is reset to geöffnet before the dialog, so the block below runs only
                ' if the status is gespeichert once the dialog closes.
                _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet

                Dim myFrmSave As New FrmSave(_myArbeitspapier, abbrechen, _schliessen)
                myFrmSave.ShowDialog()
                ' A True value here makes the Activated/GotFocus handlers close the form.
                _schliessen = myFrmSave.abspeichern

                SpeichernInSuche()
                If _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.gespeichert Then
                    _myArbeitspapier.LetzteAenderungAM = Date.Now
                    ' The editor is recorded before the header refresh, so TCMSERSTELLTVON and
                    ' TCMSERSTELLTAM pick up the new values.
                    _myArbeitspapier.LetzteAenderungVON = _myArbeitspapier.GeöffnetVon

                    'Update header
                    doc.BeginUpdate()
                    Dim firstSection As Section = doc.Sections(0)
                    Dim headerSubDocument As SubDocument = firstSection.BeginUpdateHeader(0)
                    ' Updating the header fields recalculates their document variables through
                    ' RichEditControl1_CalculateDocumentVariable.
                    headerSubDocument.Fields.Update()
                    firstSection.EndUpdateHeader(headerSubDocument)
                    doc.EndUpdate()

                    Activate()
                    ' Saved again so the file contains the refreshed header before it is stored in
                    ' the database.
                    doc.SaveDocument(_myArbeitspapier.DateiPfad, DocumentFormat.OpenXml)
                    _myArbeitspapier.SaveDocinDB()
                    If _myUCIxleRenz IsNot Nothing Then
                        _myUCIxleRenz.reloadTreelist()

                    End If
                    If _myUCIxleRenz_edit IsNot Nothing Then
                        _myUCIxleRenz_edit.reloadTreelist()
                    End If
                    If _myUCTCMSArbeitsplatz IsNot Nothing Then
                        _myUCTCMSArbeitsplatz.RefreshListbyAH(_myArbeitspapier)
                    End If
                    frmStart.setAHCaption()

                End If
            End If

            ' Templates are written to their own path and database record with no checkbox or
            ' table processing.
            If _myVorlage IsNot Nothing Then

                doc.SaveDocument(_myVorlage.Dateipfad, DocumentFormat.OpenXml)
                _myVorlage.SaveDocinDB()
                _meineVorlagenListe.Liste_Aktualisieren()
            End If
            ' Handbook entries are stored in the database only. No file is written for them here.
            If _myArbeitspapier_Handbuch IsNot Nothing Then

                _myArbeitspapier_Handbuch.SaveDocinDB()
                _meineUCTCMSTreeViewDateien.RefreshTreeList()

            End If
        Catch ex As Exception
            ' Save errors are written to the application log and shown, with code 670.
            My.Application.Log.WriteEntry(Now.ToString("dd.MM.yyyy HH:mm") + " - Fehler beim Speichern FileSaveItem  (Code 670, " + ex.Message + ")", TraceEventType.Error)
            MsgBox("Fehler beim Speichern (Code 670).", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Records the current opener as reviewer with the current time, then refreshes the header so
    ''' the review fields show it. Nothing is saved until the save button is used.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        _myArbeitspapier.kontrolleAm = Now
        _myArbeitspapier.Kontrollevon = _myArbeitspapier.GeöffnetVon

        Dim doc As Document = RichEditControl1.Document
        'Update header
        doc.BeginUpdate()
        Dim firstSection As Section = doc.Sections(0)
        Dim headerSubDocument As SubDocument = firstSection.BeginUpdateHeader(0)
        headerSubDocument.Fields.Update()
        firstSection.EndUpdateHeader(headerSubDocument)
        doc.EndUpdate()
    End Sub

    ''' <summary>
    ''' Clears the review data. The empty Kontrollevon makes both review fields in the header
    ''' evaluate to empty.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        _myArbeitspapier.kontrolleAm = Nothing
        _myArbeitspapier.Kontrollevon = ""
        Dim doc As Document = RichEditControl1.Document
        'Update header
        doc.BeginUpdate()
        Dim firstSection As Section = doc.Sections(0)
        Dim headerSubDocument As SubDocument = firstSection.BeginUpdateHeader(0)
        headerSubDocument.Fields.Update()
        firstSection.EndUpdateHeader(headerSubDocument)
        doc.EndUpdate()
    End Sub

    ''' <summary>
    ''' Sets the status that the closing prompt requires before it asks about unsaved changes.
    ''' </summary>
    Private Sub FrmWord_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If _myArbeitspapier IsNot Nothing Then
            _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        End If

    End Sub
    ''' <summary>
    ''' Together with GotFocus, this closes the form once the save dialog has set _schliessen.
    ''' </summary>
    Private Sub FrmWord_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        If _schliessen = True Then
            Me.Close()
        End If
    End Sub
    Private Sub FrmWord_GotFocus(sender As System.Object, e As System.EventArgs) Handles Me.GotFocus
        If _schliessen = True Then
            Me.Close()
        End If
    End Sub
    Private Sub FrmWord_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The thread is aborted only when the close goes ahead.
        If Not e.Cancel AndAlso neuerthread.IsAlive = True Then
            neuerthread.Abort()
        End If
    End Sub
    Private Sub FrmWord_Closed(sender As System.Object, e As System.EventArgs) Handles Me.Closed
        ' Removes this form from the start form's list of open editors.
        frmStart.myOpenWord.Remove(Me)

    End Sub

    ''' <summary>
    ''' BarCheckItem1 acts as a one-shot switch. The mouse-up that ends the next selection applies
    ''' the stored formatting and turns the switch off again.
    ''' </summary>
    Private Sub RichEditControl1_MouseUp(sender As Object, e As MouseEventArgs) Handles RichEditControl1.MouseUp
        If BarCheckItem1.Checked = True Then
            ApplyFormatToSelectedText()
            BarCheckItem1.Checked = False
        End If
    End Sub

End Class
