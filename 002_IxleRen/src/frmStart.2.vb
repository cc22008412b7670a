' Handles the ribbon commands of the main form, most of which forward to a display control such as
' AnzeigeListeGARRIBEXArbeitsplatz, AnzeigeVorlagen or AnzeigeListeGARRIBEXBearbeiten. Logging in
' switches the ribbon from the start panel to the work pages and starts a background thread that
' keeps the user's session alive; abmelden reverses this and stops the thread. The three
' work-package buttons Bearbeitung, Kontrolle and Wiederauflage act as a group whose Down state
' decides which filter count AnzeigeLadenGARRIBEXArbeitsplatz refreshes. Closing the form first
' asks to close open Word, Excel and PDF documents and logs out a user still signed in. Other
' buttons start the updater with a digit-sum check value or rebuild the stored search text of
' every Arbeitshilfe.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.ComponentModel

Partial Public Class frmStart
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "----Create User Cotrols"

#End Region

#Region "---Public variables"
#End Region

#Region "--Set Captions of Archivhilfe Ribbon Buttons"
    ''' <summary>
    ''' Makes Wiederauflage the only pressed button of the group. The value returned by
    ''' Filter_Wiederaufnahme() is shown as the count in the caption.
    ''' </summary>
    Private Sub BarButtonItemWiederauflage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemWiederauflage.ItemClick
        BarButtonItemBearbeitung.Down = False
        BarButtonItemKontrolle.Down = False
        BarButtonItemWiederauflage.Down = True
        BarButtonItemWiederauflage.Caption = "Fällige AP zur Wiederaufnahme (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_Wiederaufnahme() & ")"
    End Sub

    ''' <summary>
    ''' Sets all three work-package captions from the counts held by
    ''' AnzeigeListeGARRIBEXArbeitsplatz and makes Bearbeitung the pressed button, so a later
    ''' AnzeigeLadenGARRIBEXArbeitsplatz reapplies the unfiltered view.
    ''' </summary>
    Public Sub setAHCaption()
        BarButtonItemKontrolle.Caption = "Fällige AP zur Kontrolle (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlZurKontrolle & ")"
        BarButtonItemBearbeitung.Caption = "Fertige / unfertige AP (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlProzesseInsgesamt & ")"
        BarButtonItemWiederauflage.Caption = "Fällige AP zur Wiederaufnahme (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlZurWiederaufnahme & ")"
        BarButtonItemBearbeitung.Down = True
        BarButtonItemKontrolle.Down = False
        BarButtonItemWiederauflage.Down = False
    End Sub

    ''' <summary>
    ''' Updates only the Kontrolle and Bearbeitung captions and leaves the Down state of every
    ''' button unchanged, so the active filter stays as it is.
    ''' </summary>
    Public Sub setAHCaption_Bearbeitung()
        BarButtonItemKontrolle.Caption = "Fällige AP zur Kontrolle (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlZurKontrolle & ")"
        BarButtonItemBearbeitung.Caption = "Fertige / unfertige AP (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlProzesseInsgesamt & ")"
    End Sub

    ''' <summary>
    ''' Same as setAHCaption_Bearbeitung but refreshes the Bearbeitung and Wiederaufnahme captions;
    ''' no Down state is changed.
    ''' </summary>
    Public Sub setAHCaption_Wiederaufnahme()
        BarButtonItemBearbeitung.Caption = "Fertige / unfertige AP (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlProzesseInsgesamt & ")"
        BarButtonItemWiederauflage.Caption = "Fällige AP zur Wiederaufnahme (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlZurWiederaufnahme & ")"
    End Sub

    Public Sub setAHCaption_Kontrolle()
        BarButtonItemKontrolle.Caption = "Fällige AP zur Kontrolle (" & AnzeigeListeGARRIBEXArbeitsplatz.anzahlZurKontrolle & ")"
    End Sub
#End Region

#Region "--Set Captions of Archivhilfe Ribbon Buttons"

#Region "---Hinzufügen"
    ''' <summary>
    ''' Role buttons only forward to AnzeigeListeGARRIBEXRolle, which works on whatever role the
    ''' list currently has selected.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        AnzeigeListeGARRIBEXRolle.Rolle_hinzufügen()
    End Sub
#End Region

#Region "--Objekte ändern"
    Private Sub BarButtonItem11_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        AnzeigeListeGARRIBEXRolle.Rolle_ändern()
    End Sub
#End Region

#Region "--Objekte löschen"
    Private Sub BarButtonItem22_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        AnzeigeListeGARRIBEXRolle.Rolle_löschen()
    End Sub
#End Region

#Region "--Dashboard anzeigen"
    ''' <summary>
    ''' The dashboard is refreshed before it is shown, so it shows current data and not what it held
    ''' when last hidden.
    ''' </summary>
    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemDashboardBZ.ItemClick
        setButtonDown(BarButtonItemDashboardBZ)
        AnzeigeDashboardBearbeitungsstand.refreshDashboard()
        AnzeigeDashboardBearbeitungsstand.Visible = True
        AnzeigeDashboardBearbeitungsstand.Show()
    End Sub
#End Region

#Region "--Versionsinfo anzeigen"
    ''' <summary>
    ''' ShaddowForm receives this form's size and location together with the info form; ShowDialog
    ''' blocks this form until it is closed.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim myForm As frmInfo = New frmInfo()
        Dim myfrmInfo As ShaddowForm = New ShaddowForm(myForm, Size, Location)
        myfrmInfo.ShowDialog()
    End Sub
#End Region

#Region "--Update"

    ''' <summary>
    ''' Adds up the decimal digits of strNumber, e.g. "123014" gives 1+2+3+0+1+4 = 11. Each
    ''' character goes through CInt, so a sign or any other non-digit character throws an
    ''' InvalidCastException.
    ''' </summary>
    Private Function Quersumme(strNumber As String) As Long
        Dim Q As Long = 0

        For i As Integer = 0 To strNumber.Length - 1
            Q += CInt(strNumber.Chars(i).ToString())
        Next

        Return Q
    End Function

    ''' <summary>
    ''' Starts the updater only after versionCheck(False) succeeds. The check value is the digit sum
    ''' of the registration number's digits, followed by stundenSinceEpoche and the current hour.
    ''' Example: regNumber "AB-123" at 14 o'clock gives "AB-123014", digits "123014", sum 11, and
    ''' the updater is started with arguments "AB-123 11 0".
    ''' </summary>
    Private Sub BarButtonItem23_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick

        If Not versionCheck(False) Then Exit Sub

        ' Stays 0 here, so both the check value and the third updater argument always contain 0
        ' for it.
        Dim stundenSinceEpoche As Integer = 0

        Dim temp As String

        Dim version As Long
        temp = meineLizenz.regNumber
        temp = temp & stundenSinceEpoche.ToString & Now.Hour.ToString

        ' Removes every non-digit character so that CLng can parse the text; CLng throws if no
        ' digit remains or if the digits exceed the Long range.
        temp = New String(temp.ToCharArray().Where(Function(c) Char.IsDigit(c)).ToArray())

        ' Going through Long drops leading zeros, which does not change the digit sum.
        version = CLng(temp)
        version = Quersumme(version.ToString)
        temp = version.ToString()

        Dim processInfo = New Process()
        ' The updater is looked up next to the running executable; Process.Start throws if the
        ' file is not there.
        processInfo.StartInfo.FileName = Application.StartupPath & "\GARRIBEX_Updater.exe"
        processInfo.StartInfo.Arguments = String.Format("{0} {1} {2}", meineLizenz.regNumber, temp, stundenSinceEpoche.ToString())
        processInfo.Start()
    End Sub

#End Region

#Region "--Lizenzinfo anzeigen"

    ''' <summary>
    ''' Opens the licence dialog modally, centred on its parent and wrapped in a ShaddowForm like
    ''' the info dialog.
    ''' </summary>
    Private Sub BarButtonItemLizenzverwaltung_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLizenzverwaltung.ItemClick
        Dim myForm As frmLizenz = New frmLizenz()
        myForm.StartPosition = FormStartPosition.CenterParent
        Dim myfrmInfo As ShaddowForm = New ShaddowForm(myForm, Size, Location)
        myfrmInfo.ShowDialog()
    End Sub

#End Region

#End Region

#Region "--frmStart Closing"
    ''' <summary>
    ''' Runs before the form closes. Answering No for any document type cancels closing at once.
    ''' Lists are walked from the last index down to 0, so the indexes still to visit stay valid if
    ''' Close removes entries from the list.
    ''' </summary>
    Private Sub frmStart_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'Alle geöffneten Dokumente müssen geschlossen sein.
        If myOpenWord.Count > 0 Then
            If MsgBox(" Word Dokumete noch zum Bearbeiten geöffnet. Alle Word Dokumete automatusch OHNE speichern schließen?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                For i As Integer = myOpenWord.Count - 1 To 0 Step -1
                    myOpenWord(i).Close()
                Next
                ' A Word document still listed after its Close call cancels closing, so the form
                ' stays open while one remains.
                If myOpenWord.Count > 0 Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                e.Cancel = True
                Exit Sub
            End If
        End If
        If myOpenExcel.Count > 0 Then
            If MsgBox("Excel Dokumete noch zum Bearbeiten geöffnet. Alle Excel Dokumete automatusch OHNE speichern schließen?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                For i As Integer = myOpenExcel.Count - 1 To 0 Step -1
                    myOpenExcel(i).Close()
                Next
            Else
                e.Cancel = True
                Exit Sub
            End If
        End If
        If myOpenPDF.Count > 0 Then
            If MsgBox("PDF Dokumete noch zum Bearbeiten geöffnet. Alle PDF Dokumete automatusch OHNE speichern schließen?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                For i As Integer = myOpenPDF.Count - 1 To 0 Step -1
                    myOpenPDF(i).Close()
                Next
            Else
                e.Cancel = True
                Exit Sub
            End If
        Else

        End If
        'Wer noch angemeldet ist, wird abgemeldet
        If BarButtonItemLogout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            angemeldeterBenutzer.abmelden()
            abmelden()
        End If
    End Sub

#End Region

#Region "BarButtonItemVorlagenEdit_ItemClick"
    ''' <summary>
    ''' The template category is made visible before its page is selected, and setButtonDown marks
    ''' this button as the active view.
    ''' </summary>
    Private Sub BarButtonItemVorlagenEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlagenEdit.ItemClick
        setButtonDown(BarButtonItemVorlagenEdit)
        RibbonPageCategoryVorlage.Visible = True
        AnzeigeVorlagen.Show()
        ribbonControl1.SelectedPage = RibbonPageVorlageBearbeiten
    End Sub
#End Region

#Region "--BarButtonItemVorlagenAdd_ItemClick"
    Private Sub BarButtonItemVorlagenAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlagenAdd.ItemClick
        Dim myForm As frmVorlageNeu = New frmVorlageNeu()
        Dim myfrmInfo As ShaddowForm = New ShaddowForm(myForm, Size, Location)
        myfrmInfo.ShowDialog()
    End Sub
#End Region

#Region "UCVorlagen_refresh"
    ''' <summary>
    ''' Public so other forms can reload the template list, for example after a new template has
    ''' been saved.
    ''' </summary>
    Public Sub UCVorlagen_refresh()
        AnzeigeVorlagen.refresh_list()
    End Sub
#End Region

#Region "BarButtonItemVorlagenDelete_ItemClick"
    Private Sub BarButtonItemVorlagenDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlagenDelete.ItemClick
        AnzeigeVorlagen.Dialog_lösche_Vorlage_anzeigen()
    End Sub
#End Region

#Region "BarButtonItemVorlageAktiv_ItemClick"
    Private Sub BarButtonItemVorlageAktiv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlageAktiv.ItemClick
        AnzeigeVorlagen.Vorlage_Aktivieren()
    End Sub
#End Region

#Region "BarButtonItemVorlageDeaktivieren_ItemClick"
    Private Sub BarButtonItemVorlageDeaktivieren_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlageDeaktivieren.ItemClick
        AnzeigeVorlagen.Vorlage_Deaktivieren()
    End Sub
#End Region

#Region "BarButtonItemVorlageOpen_ItemClick"
    Private Sub BarButtonItemVorlageOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlageOpen.ItemClick
        AnzeigeVorlagen.Vorlage_Oeffnen()
    End Sub
#End Region

#Region "--BarButtonItemVorlageEdit_ItemClick"
    Private Sub BarButtonItemVorlageEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlageEdit.ItemClick
        AnzeigeVorlagen.Vorlage_Bearbeiten()
    End Sub
#End Region

#Region "BarButtonItem2_ItemClick_2"
    Private Sub BarButtonItem2_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        AnzeigeVorlagen.Liste_Aktualisieren()
    End Sub
#End Region

#Region "BarButtonItem3_ItemClick_2"
    Private Sub BarButtonItem3_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemVorlageKopie.ItemClick
        AnzeigeVorlagen.Kopie_Erstellen()
    End Sub
#End Region

#Region "--BarButtonItemLogin_ItemClick( Anmeldung )"
    ''' <summary>
    ''' abgebrochen is read before Dispose because the dialog's fields are not used after disposal.
    ''' A cancelled dialog, or a login that leaves no angemeldeterBenutzer, keeps the form in its
    ''' logged-out state.
    ''' </summary>
    Private Sub BarButtonItemLogin_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLogin.ItemClick
        Dim frm As frmLogin
        frm = New frmLogin
        frm.ShowDialog()
        Dim abgebrochen As Boolean = frm.abgebrochen
        frm.Dispose()
        If abgebrochen Then Exit Sub
        If angemeldeterBenutzer Is Nothing Then Exit Sub

        If angemeldeterBenutzer.istAngemeldet Then
            'Anmelde Button wird zum Abmeldebutton
            Me.BarButtonItemLogout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.BarButtonItemLogin.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.RibbonPageAnmeldung.Text = "Abmelden"
            ' The title shows unit, user name and profile; abmelden replaces it with the product
            ' version again.
            Me.Text = "GARRIBEX BOARD - " & angemeldeteEinheit.Name & " - " & angemeldeterBenutzer.BenutzerName & " (" & angemeldeterBenutzer.ProfilName & ")"
            PanelControlStart.Visible = False
            ribbonControl1.Visible = True

            ribbonPage1.Visible = True
            RibbonPage2.Visible = True
            RibbonPage3.Visible = True
            RibbonPage4.Visible = True

            RibbonPageCategoryArbeitsplatz.Visible = False
            ' The Arbeitsplatz category stays hidden after login and RibbonPage2 is the page
            ' selected first.
            ribbonControl1.SelectedPage = RibbonPage2
            'Benutzerberechtigungen für die Ribbonbuttons festlegen
            setberechtigungen(angemeldeterBenutzer)
            'Sitzung erneuern, solange der Benutzer angemeldet ist
            neuerthread = New System.Threading.Thread(AddressOf SitzungErneuern) With {.IsBackground = True}
            neuerthread.Start()
        End If

    End Sub
#End Region

#Region "--BarButtonItemLogout_ItemClick( Abmeldung )"

    ''' <summary>
    ''' Undoes what a successful login set up: stops the session thread, releases the pressed view
    ''' button, swaps the login and logout buttons back, shows the start panel and hides every work
    ''' page except RibbonPage4. Rights are reset before the title is set to the product version.
    ''' </summary>
    Private Sub abmelden()
        ' Thread.Abort ends the SitzungErneuern loop, which has no exit of its own; the IsAlive
        ' check skips threads that were never started or have already ended.
        If neuerthread IsNot Nothing AndAlso neuerthread.IsAlive Then neuerthread.Abort()
        setButtonDown(Nothing)
        Me.BarButtonItemLogout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItemLogin.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.RibbonPageAnmeldung.Text = "Anmelden"
        Me.Text = If(Me.Text, "")
        PanelControlStart.Visible = True
        ribbonControl1.Visible = True
        ribbonPage1.Visible = False
        RibbonPage2.Visible = False
        RibbonPage3.Visible = False
        RibbonPage4.Visible = True

        RibbonPageCategoryArbeitsplatz.Visible = False
        ribbonControl1.SelectedPage = RibbonPageAnmeldung
        'Alle Berechtigungen wieder auf Nothing setzen
        resetBerechtigung()
        Me.Text = "GARRIBEX BOARD (Version " & Application.ProductVersion.ToString() & ")"

    End Sub

    ''' <summary>
    ''' The user object is logged out before the form's state is reset; without a logged-in user
    ''' angemeldeterBenutzer may be Nothing, so this button is only shown while someone is signed
    ''' in.
    ''' </summary>
    Private Sub BarButtonItemLogout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLogout.ItemClick

        angemeldeterBenutzer.abmelden()
        abmelden()

    End Sub

    ''' <summary>
    ''' Erneuert die Sitzung des angemeldeten Benutzers, bevor andere Anmeldungen sie nach 15 Minuten
    ''' löschen. Wacht alle 30 Sekunden auf, wie FrmWord.WordStart für die Sperre eines Dokuments.
    ''' </summary>
    Private Sub SitzungErneuern()
        ' Runs on the worker thread and reads angemeldeterBenutzer, which the UI thread sets and
        ' clears; the Nothing check skips rounds when no user object exists.
        While (True)
            System.Threading.Thread.Sleep(30000)
            If angemeldeterBenutzer IsNot Nothing Then
                ' Checked every 30 seconds against a 9-minute threshold, so a refresh happens
                ' between 9 and 9.5 minutes after the last one, well inside the 15 minutes after
                ' which the session would be deleted.
                If (Now - angemeldeterBenutzer.LastCheck).TotalMinutes >= 9 Then
                    angemeldeterBenutzer.UpdateLastCheck()
                End If
            End If
        End While
    End Sub

#End Region

#Region "--frmStart Resize"
    ''' <summary>
    ''' Keeps the start panel as wide as the form and 200 pixels above vertical centre: for a form
    ''' height of 900 and a panel height of 300, Top = 450 - 150 - 200 = 100.
    ''' </summary>
    Private Sub frmStart_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        PanelControlStart.Width = Me.Width
        PanelControlStart.Top = CInt(Me.Height / 2 - PanelControlStart.Height / 2 - 200)
        LabelRALRETECDODOS.Left = CInt(PanelControlStart.Width / 2 - LabelRALRETECDODOS.Width / 2)
        ' Centres the pair of labels as one block: half of LabelGARRIBEX's height is taken off so that
        ' LabelGARRIBEX, placed directly below, ends up centred together with it.
        LabelRALRETECDODOS.Top = CInt(PanelControlStart.Height / 2 - LabelRALRETECDODOS.Height / 2 - LabelGARRIBEX.Height / 2)
        LabelGARRIBEX.Top = LabelRALRETECDODOS.Top + LabelRALRETECDODOS.Height
        LabelGARRIBEX.Left = CInt(PanelControlStart.Width / 2 - LabelGARRIBEX.Width / 2)
    End Sub
#End Region

#Region "Arbeitspaketbelehrung editieren"

    ''' <summary>
    ''' The buttons of this region forward to AnzeigeListeGARRIBEXBearbeiten, which acts on the file
    ''' or folder currently selected in its tree list.
    ''' </summary>
    Private Sub BarButtonItemGARRIBEXVerwaltungOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungOpen.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.DateiÖffnen()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungEdit.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.DateiBearbeiten()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungListRowEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungListRowEdit.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.DateiZeileBearbeiten()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungVorlageAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungVorlageAdd.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.VorlageNeuEinspielen()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungExport.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.DateiExportieren()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungDateiImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungDateiImport.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.NeueDateiImportieren()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungFolderAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungFolderAdd.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.neuerOrdnerAnlegen()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungDelete.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.Dateilöschen()
    End Sub

    Private Sub BarButtonItemRefreshList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRefreshList.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.RefreshTreeList()
    End Sub

    Private Sub BarButtonItem3_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.OrdnerLöschen()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungListRowAktiv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungListRowAktiv.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.ZeileAktivieren()
    End Sub

    Private Sub BarButtonItemGARRIBEXVerwaltungListRowDeaktiv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.ItemClick
        AnzeigeListeGARRIBEXBearbeiten.ZeileDektivieren()
    End Sub

#End Region

#Region "ArchivHilfen ( Arbeitspakete )"

    ''' <summary>
    ''' The work-package buttons act on the entry currently selected in
    ''' AnzeigeListeGARRIBEXArbeitsplatz.
    ''' </summary>
    Private Sub BarButtonItemAPEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAPEdit.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.APBearbeiten()
    End Sub

    Private Sub BarButtonItemAPAbschliessen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAPAbschliessen.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.APFreigeben()
    End Sub

    Private Sub BarButtonItemAPRowEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAPRowEdit.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.APZeileBearbeiten()
    End Sub

    Private Sub BarButtonItemAPHistorie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAPHistorie.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.APHistorie()
    End Sub

    ''' <summary>
    ''' Reapplies only the filter of the pressed group button and writes its returned count into
    ''' that button's caption; the other captions stay as they were, and nothing happens when no
    ''' button of the group is down.
    ''' </summary>
    Public Sub AnzeigeLadenGARRIBEXArbeitsplatz()
        If BarButtonItemBearbeitung.Down = True Then
            BarButtonItemBearbeitung.Caption = "Fertige / unfertige AP (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_kein & ")"
        ElseIf BarButtonItemKontrolle.Down = True Then
            BarButtonItemKontrolle.Caption = "Fällige AP zur Kontrolle (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_Kontrolle & ")"
        ElseIf BarButtonItemWiederauflage.Down = True Then
            BarButtonItemWiederauflage.Caption = "Fällige AP zur Wiederaufnahme (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_Wiederaufnahme & ")"
        End If

    End Sub

    Private Sub BarButtonItemAPRefreshList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAPRefreshList.ItemClick
        AnzeigeLadenGARRIBEXArbeitsplatz()
    End Sub


#End Region

#Region "--PDF Handbuch anzeigen"
    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' Opens the manual from the program folder with the application the shell associates with
        ' PDF files; a missing file makes Process.Start throw.
        Process.Start(Application.StartupPath & "\GARRIBEX_Benutzerhandbuch.pdf")
    End Sub
#End Region

#Region "---Email"
    Private Sub BarButtonItemFileEmailExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemFileEmailExport.ItemClick

    End Sub
#End Region

#Region "-Export HTML"
    Private Sub BarButtonItemExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.DateiExportieren()
    End Sub
#End Region

#Region "ServerProgramm"
    ''' <summary>
    ''' Rebuilds the search text of every Arbeitshilfe. Each file is loaded as OpenXml into an
    ''' off-screen RichEditControl and exported as RTF, the RTF escapes for German umlauts, ß and €
    ''' are turned back into their characters, and the result is stored in InhaltSuche. A file that
    ''' fails is written to Debug and keeps its earlier InhaltSuche.
    ''' </summary>
    Private Sub BarButtonItemServer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemServer.ItemClick
        Dim myAHListe As List(Of Arbeitshilfe) = Arbeitshilfe.getall()
        Dim encoding As New System.Text.ASCIIEncoding
        Dim byteRTF() As Byte
        Dim rtf As String = ""
        Dim outPut As String = ""
        For Each x As Arbeitshilfe In myAHListe
            Try
                ' Using disposes the editor after each file, so only one control exists at a time.
                Using rich As New RichEditControl
                    rich.LoadDocument(x.DateiPfad, DocumentFormat.OpenXml)
                    rich.SelectAll()
                    rtf = rich.Document.GetRtfText(rich.Document.Range)
                    rich.DeselectAll()
                    outPut = ""
                    ' ASCIIEncoding replaces every character outside ASCII with '?', so only plain
                    ' ASCII text survives this round trip unchanged.
                    encoding = New System.Text.ASCIIEncoding
                    byteRTF = encoding.GetBytes(rtf)

                    outPut = encoding.GetString(byteRTF)

                    ' Each escape is a Unicode code followed by its single-byte fallback, and the
                    ' pair is replaced as one, so no stray fallback text is left behind.
                    outPut = outPut.ToString().Replace("\u252\'fc", Chr(252)) 'ü
                    outPut = outPut.ToString().Replace("\u220\'dc", "Ü")  'Ü
                    outPut = outPut.ToString().Replace("\u196\'c4", "Ä")
                    outPut = outPut.ToString().Replace("\u228\'e4", "ä")
                    outPut = outPut.ToString().Replace("\u214\'d6", "Ö")
                    outPut = outPut.ToString().Replace("\u246\'f6", "ö")
                    outPut = outPut.ToString().Replace("\u223\'df", "ß")
                    outPut = outPut.ToString().Replace("\u8364\'80", "€")
                    x.InhaltSuche = outPut

                End Using
            Catch exp As Exception
                Debug.Print(exp.Message)
            End Try
        Next

        ' Saving runs after all files have been read, one Arbeitshilfe at a time, so a failed save
        ' only skips that entry and the loop goes on.
        For Each liste As Arbeitshilfe In myAHListe
            Try
                liste.UpdateInhaltSucheArbeitshilfen()
            Catch exp As Exception
                Debug.Print(exp.Message)
            End Try
        Next


    End Sub

#End Region

#Region "Gesellschaften Ribbonbuttons aktivieren"

    ''' <summary>
    ''' setButtonDown marks the view being opened before the control is shown.
    ''' </summary>
    Private Sub BarButtonItemGesellschaftenVerwalten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGesellschaftenVerwalten.ItemClick
        setButtonDown(BarButtonItemGesellschaftenVerwalten)
        AnzeigeListeGesellschaften.Show()
    End Sub

    Private Sub BarButtonItemUebersicht_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemUebersicht.ItemClick
        setButtonDown(BarButtonItemUebersicht)
        ' The tree is reloaded before showing, so the overview reflects data changed since it was
        ' last opened.
        AnzeigeArbeitsplatzUebersicht.reloadTreelist()
        AnzeigeArbeitsplatzUebersicht.Show()
    End Sub


#End Region

#Region "  AP Anhang hinzufügen"

    ''' <summary>
    ''' Adds a file attachment to the work package selected in AnzeigeListeGARRIBEXArbeitsplatz.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        AnzeigeListeGARRIBEXArbeitsplatz.DateiAnhangHinzufügen()
    End Sub

#End Region

    ''' <summary>
    ''' Disposes the designer's component container, if one was created, before the base form
    ''' releases its own resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
