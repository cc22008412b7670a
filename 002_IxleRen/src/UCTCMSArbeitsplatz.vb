Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The workplace of the logged-in user: the work papers of the current Einheit that the user edits
''' (or has to control, or that are due for re-examination), with their attachments below. frmStart
''' drives it from the "Arbeitspapiere" ribbon category; the three Filter_ functions choose the
''' list and return its row count, the anzahl properties hold the counts of all three lists.
''' </summary>
Public Class UCTCMSArbeitsplatz

    ''' <summary>
    ''' The three lists of the ribbon group "Übersicht": all papers the user edits, the released
    ''' papers the user has to control, and the papers due for re-examination.
    ''' </summary>
    Private Enum enumFilter
        kein = 0
        Kontrolle = 1
        Wiederaufnahme = 2
    End Enum

    Private _aktuellerFilter As enumFilter = enumFilter.kein
    Private _anzahlProzesseInsgesamt As Integer = 0
    Private _anzahlZurKontrolle As Integer = 0
    Private _anzahlZurWiederaufnahme As Integer = 0

    ''' <summary>
    ''' The editor windows this control opened, by the paper's ID, so a second "Bearbeiten" on the
    ''' same paper brings its window to the front instead of opening another one.
    ''' </summary>
    Private _offeneFenster As New Dictionary(Of Integer, FrmWord)

    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' The Version column shows "VersionUp.VersionLo", so 2 and 5 read "2.5".
        With IxleRenDataSet1.View_TreeviewArbeitsplatz
            If Not .Columns.Contains("Version") Then
                .Columns.Add("Version", GetType(String), "Convert(ISNULL(VersionUp, 0), 'System.String') + '.' + Convert(ISNULL(VersionLo, 0), 'System.String')")
            End If
        End With
        ' The lists are loaded by the Filter_ functions once a user is logged in; frmStart creates
        ' this control before the login.
    End Sub

    Private Sub UCTCMSArbeitsplatz_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim fontFamily = New FontFamily("Verdana")
        Dim normalfont = New Font(fontFamily, 9.0F, FontStyle.Regular)
        Dim fettfont = New Font(fontFamily, 9.0F, FontStyle.Bold)

        GridViewArbeitsplatz.Appearance.Row.Font = normalfont
        GridViewArbeitsplatz.Appearance.HeaderPanel.Font = fettfont
        GridViewArbeitsplatz.RowHeight = 30
        GridViewAnlagen.Appearance.Row.Font = normalfont
        GridViewAnlagen.Appearance.HeaderPanel.Font = fettfont
    End Sub

#Region "Zähler"
    Public ReadOnly Property anzahlProzesseInsgesamt As Integer
        Get
            Return _anzahlProzesseInsgesamt
        End Get
    End Property

    Public ReadOnly Property anzahlZurKontrolle As Integer
        Get
            Return _anzahlZurKontrolle
        End Get
    End Property

    Public ReadOnly Property anzahlZurWiederaufnahme As Integer
        Get
            Return _anzahlZurWiederaufnahme
        End Get
    End Property

    ''' <summary>
    ''' Nothing when no Einheit is chosen; the queries then match no row.
    ''' </summary>
    Private Function EinheitID() As Integer?
        If frmStart.angemeldeteEinheit Is Nothing Then Return Nothing
        Return frmStart.angemeldeteEinheit.ID
    End Function

    ''' <summary>
    ''' Counts the rows of all three lists for the logged-in user and Einheit. A query that fails
    ''' counts 0.
    ''' </summary>
    Private Sub zaehleProzesse()
        _anzahlProzesseInsgesamt = 0
        _anzahlZurKontrolle = 0
        _anzahlZurWiederaufnahme = 0
        If frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub

        Dim benutzerID As Integer = frmStart.angemeldeterBenutzer.BenutzerID
        Try
            _anzahlProzesseInsgesamt = View_TreeviewArbeitsplatzTableAdapter1.GetDataByBearbeiter(EinheitID(), benutzerID).Count
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        Try
            _anzahlZurKontrolle = View_TreeviewArbeitsplatzTableAdapter1.GetDataByUserKontrolle(EinheitID(), benutzerID).Count
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        Try
            _anzahlZurWiederaufnahme = View_TreeviewArbeitsplatzTableAdapter1.GetDataByWiederaufnahme(EinheitID(), benutzerID).Count
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub
#End Region

#Region "Filter"
    ''' <summary>
    ''' All papers the user edits ("Fertige / unfertige AP").
    ''' </summary>
    Public Function Filter_kein() As Integer
        Return ladeListe(enumFilter.kein)
    End Function

    ''' <summary>
    ''' Released papers without a control that the user has to control.
    ''' </summary>
    Public Function Filter_Kontrolle() As Integer
        Return ladeListe(enumFilter.Kontrolle)
    End Function

    ''' <summary>
    ''' Papers of the user whose re-examination date has passed.
    ''' </summary>
    Public Function Filter_Wiederaufnahme() As Integer
        Return ladeListe(enumFilter.Wiederaufnahme)
    End Function

    ''' <summary>
    ''' Recounts all three lists, loads the chosen one and returns its row count. The focus stays
    ''' on the paper that had it, if that paper is still listed. Without a logged-in user the list
    ''' is empty.
    ''' </summary>
    Private Function ladeListe(filter As enumFilter) As Integer
        Dim fokusID As Integer = fokussierteArbeitshilfeID()
        _aktuellerFilter = filter
        Dim tabelle As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = IxleRenDataSet1.View_TreeviewArbeitsplatz

        If frmStart.angemeldeterBenutzer Is Nothing Then
            tabelle.Clear()
            zaehleProzesse()
        Else
            ' Papers imported without a process name get it from their top folder first.
            If filter = enumFilter.kein Then
                Try
                    Arbeitshilfe.setProzess_Name()
                Catch ex As Exception
                    Debug.Print(ex.Message)
                End Try
            End If
            zaehleProzesse()

            Dim benutzerID As Integer = frmStart.angemeldeterBenutzer.BenutzerID
            Try
                Select Case filter
                    Case enumFilter.Kontrolle
                        View_TreeviewArbeitsplatzTableAdapter1.FillByUserKontrolle(tabelle, EinheitID(), benutzerID)
                    Case enumFilter.Wiederaufnahme
                        View_TreeviewArbeitsplatzTableAdapter1.FillByWiederaufnahme(tabelle, EinheitID(), benutzerID)
                    Case Else
                        View_TreeviewArbeitsplatzTableAdapter1.FillByBearbeiter(tabelle, EinheitID(), benutzerID)
                End Select
            Catch ex As Exception
                tabelle.Clear()
                MsgBox("Fehler beim Einlesen der Arbeitspapiere (Code AP187). Fehler Beschreibung: " & ex.Message)
            End Try
        End If

        GridControlArbeitsplatz.RefreshDataSource()
        setzeFokus(fokusID)
        ladeAnlagen()

        ' The count of the shown list is the one just loaded.
        Select Case filter
            Case enumFilter.Kontrolle
                _anzahlZurKontrolle = tabelle.Count
            Case enumFilter.Wiederaufnahme
                _anzahlZurWiederaufnahme = tabelle.Count
            Case Else
                _anzahlProzesseInsgesamt = tabelle.Count
        End Select
        Return tabelle.Count
    End Function

    ''' <summary>
    ''' Reloads the current list after a paper was saved or its editor closed, keeps the focus on
    ''' that paper and updates the counter captions of frmStart (without changing which list button
    ''' is pressed).
    ''' </summary>
    Public Sub RefreshListbyAH(myArbeitshilfe As Arbeitshilfe)
        Dim fokusID As Integer = fokussierteArbeitshilfeID()
        ladeListe(_aktuellerFilter)
        ' The paper is found by its original (template) ID, which is unique among the papers of
        ' one Einheit; the Arbeitshilfe object does not expose its own row ID.
        If myArbeitshilfe IsNot Nothing AndAlso myArbeitshilfe.ID_Orginal > 0 Then
            For zeile As Integer = 0 To GridViewArbeitsplatz.RowCount - 1
                Dim wert As Object = GridViewArbeitsplatz.GetRowCellValue(zeile, "ID_Orginal")
                If wert IsNot Nothing AndAlso Not IsDBNull(wert) AndAlso CInt(wert) = myArbeitshilfe.ID_Orginal Then
                    GridViewArbeitsplatz.FocusedRowHandle = zeile
                    ladeAnlagen()
                    Exit For
                End If
            Next
        Else
            setzeFokus(fokusID)
        End If

        Dim meinStart As frmStart = TryCast(Me.ParentForm, frmStart)
        If meinStart IsNot Nothing Then meinStart.setAHCaption_Bearbeitung()
    End Sub
#End Region

#Region "Auswahl"
    ''' <summary>
    ''' ID (in [Arbeitshilfen]) of the focused paper, 0 when the list is empty.
    ''' </summary>
    Private Function fokussierteArbeitshilfeID() As Integer
        If GridViewArbeitsplatz.RowCount = 0 Then Return 0
        Dim wert As Object = GridViewArbeitsplatz.GetRowCellValue(GridViewArbeitsplatz.FocusedRowHandle, "ID")
        If wert Is Nothing OrElse IsDBNull(wert) Then Return 0
        Return CInt(wert)
    End Function

    ''' <summary>
    ''' Focuses the row of the paper with this ID. Returns False (and leaves the focus) when the
    ''' paper is not listed.
    ''' </summary>
    Public Function setzeFokus(ArbeitshilfeID As Integer) As Boolean
        If ArbeitshilfeID <= 0 Then Return False
        For zeile As Integer = 0 To GridViewArbeitsplatz.RowCount - 1
            Dim wert As Object = GridViewArbeitsplatz.GetRowCellValue(zeile, "ID")
            If wert IsNot Nothing AndAlso Not IsDBNull(wert) AndAlso CInt(wert) = ArbeitshilfeID Then
                GridViewArbeitsplatz.FocusedRowHandle = zeile
                ladeAnlagen()
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Shows the dialog over the main window with the shadow, as the other views do. Outside
    ''' frmStart it is shown on its own.
    ''' </summary>
    Private Sub zeigeDialog(dialog As Form)
        Dim eltern As Form = Me.ParentForm
        If eltern IsNot Nothing Then
            Dim schatten As New ShaddowForm(dialog, eltern.Size, eltern.Location)
            schatten.ShowDialog()
        Else
            dialog.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Loads the paper for a change. Returns Nothing when the user has it open in an editor of
    ''' this workplace (for editing, that editor comes to the front). A lock of the user's own that
    ''' no such editor holds is left over from an earlier session and is removed. Whether another
    ''' user holds a lock, the caller reads from InBenutzung.
    ''' </summary>
    Private Function ladeArbeitshilfe(ArbeitshilfeID As Integer, zumBearbeiten As Boolean) As Arbeitshilfe
        Dim meinBenutzer As Benutzer = frmStart.angemeldeterBenutzer
        ' istBereitsGeöffnet purges stale locks first, so it runs before the constructor reads
        ' InBenutzung.
        Dim selbstGesperrt As Boolean = Arbeitshilfe.istBereitsGeöffnet(ArbeitshilfeID, meinBenutzer)
        If selbstGesperrt Then
            Dim offen As FrmWord = Nothing
            If _offeneFenster.TryGetValue(ArbeitshilfeID, offen) AndAlso Not offen.IsDisposed Then
                If zumBearbeiten Then
                    offen.Activate()
                Else
                    MsgBox("Das Arbeitspapier ist noch zur Bearbeitung geöffnet. Bitte schließen Sie es zuerst.", MsgBoxStyle.Information)
                End If
                Return Nothing
            End If
        End If

        Dim ah As New Arbeitshilfe(ArbeitshilfeID, meinBenutzer)
        If selbstGesperrt Then ah.entsperreAP()
        Return ah
    End Function

    ''' <summary>
    ''' True for .doc and .docx papers, the only ones FrmWord edits.
    ''' </summary>
    Private Shared Function istWordDatei(ah As Arbeitshilfe) As Boolean
        Try
            Return ah.DateiEndung.ToLower = "doc" OrElse ah.DateiEndung.ToLower = "docx"
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "Arbeitspapier"
    ''' <summary>
    ''' Opens the focused paper for editing in FrmWord(ah, Me), the constructor that locks it.
    ''' When another user holds the lock, the paper can be opened read-only instead.
    ''' </summary>
    Public Sub APBearbeiten()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim ah As Arbeitshilfe = ladeArbeitshilfe(id, True)
        If ah Is Nothing Then Exit Sub
        If Not istWordDatei(ah) Then
            MsgBox("Nur Word-Dateien können hier bearbeitet werden.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If ah.InBenutzung Then
            If MsgBox("Das Arbeitspapier wird gerade von einem anderen Benutzer bearbeitet. Schreibgeschützt öffnen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Dim nurLesen As New FrmWord(ah, True)
                nurLesen.Show()
            End If
            Exit Sub
        End If

        Dim myfrmWord As New FrmWord(ah, Me)
        _offeneFenster(id) = myfrmWord
        AddHandler myfrmWord.FormClosed, Sub(s, ev) _offeneFenster.Remove(id)
        If frmStart.myOpenWord IsNot Nothing Then frmStart.myOpenWord.Add(myfrmWord)
        myfrmWord.Show()
    End Sub

    ''' <summary>
    ''' "Abschließen". In the list of papers to control it confirms the control (date and user);
    ''' otherwise it releases the paper: FrmSave with its FERTIG button, then the paper is saved
    ''' as released like FrmWord does after FERTIG.
    ''' </summary>
    Public Sub APFreigeben()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim ah As Arbeitshilfe = ladeArbeitshilfe(id, False)
        If ah Is Nothing Then Exit Sub
        If ah.InBenutzung Then
            MsgBox("Das Arbeitspapier wird gerade von einem anderen Benutzer bearbeitet.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If _aktuellerFilter = enumFilter.Kontrolle Then
            If MsgBox("Die Kontrolle von """ & ah.Anzeigename & """ bestätigen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                KontrolleBestaetigen(ah)
            End If
            Exit Sub
        End If

        If ah.istFreigegeben Then
            MsgBox("Das Arbeitspapier ist bereits abgeschlossen.", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The paper stays locked while the dialog is open, so nobody starts editing it meanwhile.
        ah.sperreAP()
        Try
            Dim aktualisieren As Boolean = True
            Dim schliessen As Boolean = False
            Dim myFrmSave As New FrmSave(ah, aktualisieren, schliessen)
            myFrmSave.Text = "ARBEITSPAPIER ABSCHLIESSEN"
            myFrmSave.BtnSpeichern.Visible = False
            myFrmSave.SimpleButton1.Visible = True
            zeigeDialog(myFrmSave)
            If myFrmSave.abspeichern Then Freigeben(ah)
        Finally
            ah.entsperreAP()
        End Try
    End Sub

    ''' <summary>
    ''' Saves a paper that FrmSave marked as released (istFreigegeben): the check-box results are
    ''' read from its file and written with the release to the paper and the board rows, then the
    ''' file is saved as a new version with its history, as FrmWord does after FERTIG.
    ''' </summary>
    Private Sub Freigeben(ah As Arbeitshilfe)
        ah.istFreigegeben = True
        ah.AHStatus = Arbeitshilfe.DateiStatus.gespeichert
        ah.LetzteAenderungAM = Date.Now
        ah.LetzteAenderungVON = ah.GeöffnetVon
        ah.UpdateDocinArbeitshilfen_ohne_Arbeitshilfe()
        ah.SaveDocinDB()
        RefreshListbyAH(ah)
    End Sub

    ''' <summary>
    ''' Stamps the control with now and the user on the paper and on its board rows.
    ''' </summary>
    Private Sub KontrolleBestaetigen(ah As Arbeitshilfe)
        ah.kontrolleAm = Now
        ah.Kontrollevon = ah.GeöffnetVon
        ah.UpdateKontrolle()
        RefreshListbyAH(ah)
    End Sub

    ''' <summary>
    ''' "Zeile bearbeiten": comment and re-examination data of the focused paper through FrmSave,
    ''' without touching its file. The re-examination date, person and interval change only with
    ''' the right brkWiederaufnahmeAendern; the release state stays as it is.
    ''' </summary>
    Public Sub APZeileBearbeiten()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim ah As Arbeitshilfe = ladeArbeitshilfe(id, False)
        If ah Is Nothing Then Exit Sub
        If ah.InBenutzung Then
            MsgBox("Das Arbeitspapier wird gerade von einem anderen Benutzer bearbeitet.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim warFreigegeben As Boolean = ah.istFreigegeben
        Dim alteWiederaufnahmeAm As Date = ah.WiederauflageAM
        Dim alteWiederaufnahmeDurch As String = ah.WiederaufnahmeDurch
        Dim altesIntervall As Integer = ah.Intervall

        ah.sperreAP()
        Try
            Dim aktualisieren As Boolean = True
            Dim schliessen As Boolean = False
            Dim myFrmSave As New FrmSave(ah, aktualisieren, schliessen)
            myFrmSave.SimpleButton1.Visible = False
            zeigeDialog(myFrmSave)
            If Not myFrmSave.Zwischenspeichern Then Exit Sub

            ' FrmSave saves as not released; a row edit keeps the release.
            ah.istFreigegeben = warFreigegeben
            ah.warFreigegeben = False
            If Not frmStart.angemeldeterBenutzer.hatBerechtigung(Benutzer.enumBerechtigungsOptionen.brkWiederaufnahmeAendern) Then
                ah.WiederauflageAM = alteWiederaufnahmeAm
                ah.WiederaufnahmeDurch = alteWiederaufnahmeDurch
                ah.Intervall = altesIntervall
            End If
            ZeileSpeichern(ah)
        Finally
            ah.entsperreAP()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the row data of the paper (comment, names, re-examination, release) without its
    ''' file. That save clears the control in [Arbeitshilfen], so a control the paper had is
    ''' written back afterwards.
    ''' </summary>
    Private Sub ZeileSpeichern(ah As Arbeitshilfe)
        ah.LetzteAenderungAM = Date.Now
        ah.LetzteAenderungVON = ah.GeöffnetVon
        ah.UpdateDocinArbeitshilfen_ohne_Arbeitshilfe()
        If ah.Kontrollevon IsNot Nothing AndAlso ah.Kontrollevon.Length > 0 Then ah.UpdateKontrolle()
        RefreshListbyAH(ah)
    End Sub

    ''' <summary>
    ''' Opens the history of the focused paper.
    ''' </summary>
    Public Sub APHistorie()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 Then Exit Sub
        Dim myfrmHistorie As New frmHistorie(id)
        zeigeDialog(myfrmHistorie)
    End Sub

    ''' <summary>
    ''' Saves a copy of the focused paper's file where the user picks. The copy carries the export
    ''' properties that Arbeitshilfe.speichereArbeitshilfe adds.
    ''' </summary>
    Public Sub DateiExportieren()
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim ah As New Arbeitshilfe(id, frmStart.angemeldeterBenutzer)

        Using saveFileDialog1 As New SaveFileDialog
            saveFileDialog1.FileName = ah.Dateiname
            saveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Select Case ah.DateiEndung.ToLower
                Case "doc"
                    saveFileDialog1.Filter = "Word Datei (*.doc)|*.doc"
                Case Else
                    saveFileDialog1.Filter = "Word Datei (*.docx)|*.docx"
            End Select
            saveFileDialog1.AddExtension = True
            saveFileDialog1.RestoreDirectory = True

            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                DateiExportieren(ah, saveFileDialog1.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Writes the export copy of the paper to myPath. Returns False (after a message) when that
    ''' fails.
    ''' </summary>
    Public Function DateiExportieren(ah As Arbeitshilfe, myPath As String) As Boolean
        Try
            ah.speichereArbeitshilfe(myPath)
            Return True
        Catch ex As Exception
            MsgBox("Fehler beim Exportieren (Code AP412). Fehler Beschreibung: " & ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Anlagen"
    ''' <summary>
    ''' Stores a file the user chooses as an attachment of the focused paper.
    ''' </summary>
    Public Sub DateiAnhangHinzufügen()
        If fokussierteArbeitshilfeID() <= 0 Then Exit Sub
        Using openFileDialog1 As New OpenFileDialog
            openFileDialog1.Filter = "Alle Dateien (*.*)|*.*"
            openFileDialog1.Filter += "|Word Dateien (*.doc,*.docx)|*.doc;*.docx"
            openFileDialog1.Filter += "|PDF Dateien (*.pdf)|*.pdf"
            openFileDialog1.Filter += "|Excel Dateien (*.xls,*.xlsx)|*.xls;*.xlsx"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.RestoreDirectory = True
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                DateiAnhangHinzufügen(openFileDialog1.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Stores the file at Dateipfad in [Arbeitshilfen_Ablage] for the focused paper: the bytes,
    ''' the file name with extension and the name without it as display name. Returns False when
    ''' no paper is focused or the file cannot be stored.
    ''' </summary>
    Public Function DateiAnhangHinzufügen(Dateipfad As String) As Boolean
        Dim id As Integer = fokussierteArbeitshilfeID()
        If id <= 0 Then Return False
        Try
            Dim daten As Byte() = modFunction.GetFile(Dateipfad)
            Arbeitshilfen_AblageTableAdapter1.Insert(daten, id, Path.GetFileNameWithoutExtension(Dateipfad), Path.GetFileName(Dateipfad))
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Anlage (Code AP462). Fehler Beschreibung: " & ex.Message)
            Return False
        End Try
        ladeAnlagen()
        Return True
    End Function

    ''' <summary>
    ''' Loads the attachments of the focused paper into the lower list.
    ''' </summary>
    Private Sub ladeAnlagen()
        Dim id As Integer = fokussierteArbeitshilfeID()
        Try
            If id > 0 Then
                Arbeitshilfen_AblageTableAdapter1.FillByArbeitshilfe(IxleRenDataSet1.Arbeitshilfen_Ablage, id)
            Else
                IxleRenDataSet1.Arbeitshilfen_Ablage.Clear()
            End If
        Catch ex As Exception
            IxleRenDataSet1.Arbeitshilfen_Ablage.Clear()
            Debug.Print(ex.Message)
        End Try
        GridControlAnlagen.RefreshDataSource()
    End Sub

    Private Function fokussierteAnlageID() As Integer
        If GridViewAnlagen.RowCount = 0 Then Return 0
        Dim wert As Object = GridViewAnlagen.GetRowCellValue(GridViewAnlagen.FocusedRowHandle, "ID")
        If wert Is Nothing OrElse IsDBNull(wert) Then Return 0
        Return CInt(wert)
    End Function

    ''' <summary>
    ''' Opens the focused attachment read-only: Word files in FrmWord(Ablage), other files with the
    ''' program the system associates with them.
    ''' </summary>
    Private Sub AnlageOeffnen()
        Dim id As Integer = fokussierteAnlageID()
        If id <= 0 OrElse frmStart.angemeldeterBenutzer Is Nothing Then Exit Sub
        Dim myAblage As New Ablage(id, frmStart.angemeldeterBenutzer.Kuerzel, True)
        Select Case Path.GetExtension(myAblage.Dateiname).ToLower
            Case ".doc", ".docx"
                Dim myfrmWord As New FrmWord(myAblage)
                myfrmWord.Show()
            Case Else
                Try
                    Process.Start(myAblage.Dateipfad)
                Catch ex As Exception
                    MsgBox("Die Anlage kann nicht geöffnet werden. Fehler Beschreibung: " & ex.Message)
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the focused attachment after asking.
    ''' </summary>
    Public Sub AnlageLoeschen()
        Dim id As Integer = fokussierteAnlageID()
        If id <= 0 Then Exit Sub
        If MsgBox("Die Anlage löschen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        Try
            Arbeitshilfen_AblageTableAdapter1.Delete(id)
        Catch ex As Exception
            MsgBox("Fehler beim Löschen der Anlage (Code AP536). Fehler Beschreibung: " & ex.Message)
        End Try
        ladeAnlagen()
    End Sub
#End Region

#Region "Liste"
    Private Sub GridViewArbeitsplatz_RowClick(sender As Object, e As RowClickEventArgs) Handles GridViewArbeitsplatz.RowClick
        ladeAnlagen()
    End Sub

    Private Sub GridViewArbeitsplatz_DoubleClick(sender As Object, e As EventArgs) Handles GridViewArbeitsplatz.DoubleClick
        APBearbeiten()
    End Sub

    Private Sub GridViewArbeitsplatz_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles GridViewArbeitsplatz.PopupMenuShowing
        If Not e.HitInfo.InRow Then Exit Sub
        ' The item handlers act on the focused row, so the right-clicked row gets the focus.
        GridViewArbeitsplatz.FocusedRowHandle = e.HitInfo.RowHandle
        ladeAnlagen()
        BarButtonItemAbschliessen.Caption = If(_aktuellerFilter = enumFilter.Kontrolle, "Kontrolle erfolgt", "Abschließen")
        PopupMenuArbeitspapier.ShowPopup(Control.MousePosition)
    End Sub

    ''' <summary>
    ''' Overdue re-examinations are shown reddish, released papers greenish.
    ''' </summary>
    Private Sub GridViewArbeitsplatz_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridViewArbeitsplatz.RowCellStyle
        Dim wiederaufnahme As Object = GridViewArbeitsplatz.GetRowCellValue(e.RowHandle, "Wiederaufnahme am")
        Dim freigegeben As Object = GridViewArbeitsplatz.GetRowCellValue(e.RowHandle, "istFreigegeben")
        If wiederaufnahme IsNot Nothing AndAlso Not IsDBNull(wiederaufnahme) AndAlso CDate(wiederaufnahme) < Now Then
            e.Appearance.BackColor = Color.MistyRose
        ElseIf freigegeben IsNot Nothing AndAlso Not IsDBNull(freigegeben) AndAlso CBool(freigegeben) Then
            e.Appearance.BackColor = Color.Honeydew
        End If
    End Sub

    Private Sub GridViewAnlagen_DoubleClick(sender As Object, e As EventArgs) Handles GridViewAnlagen.DoubleClick
        AnlageOeffnen()
    End Sub

    Private Sub GridViewAnlagen_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles GridViewAnlagen.PopupMenuShowing
        If Not e.HitInfo.InRow Then Exit Sub
        GridViewAnlagen.FocusedRowHandle = e.HitInfo.RowHandle
        PopupMenuAnlage.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub BarButtonItemBearbeiten_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemBearbeiten.ItemClick
        APBearbeiten()
    End Sub

    Private Sub BarButtonItemAbschliessen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAbschliessen.ItemClick
        APFreigeben()
    End Sub

    Private Sub BarButtonItemZeileBearbeiten_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemZeileBearbeiten.ItemClick
        APZeileBearbeiten()
    End Sub

    Private Sub BarButtonItemHistorie_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemHistorie.ItemClick
        APHistorie()
    End Sub

    Private Sub BarButtonItemExportieren_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExportieren.ItemClick
        DateiExportieren()
    End Sub

    Private Sub BarButtonItemAnlageHinzufuegen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAnlageHinzufuegen.ItemClick
        DateiAnhangHinzufügen()
    End Sub

    Private Sub BarButtonItemAnlageOeffnen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAnlageOeffnen.ItemClick
        AnlageOeffnen()
    End Sub

    Private Sub BarButtonItemAnlageLoeschen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAnlageLoeschen.ItemClick
        AnlageLoeschen()
    End Sub
#End Region

End Class
