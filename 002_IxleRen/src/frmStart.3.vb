''' <summary>
''' Start des Hauptfensters: Ansichten anlegen, Lizenz und Datenbank prüfen, Berechtigungen,
''' Navigation der Ansichten und die Knöpfe ohne eigene Ansicht.
''' </summary>
Partial Public Class frmStart

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "--frmStart Load"
    Private Sub frmStart_Load(sender As Object, e As EventArgs) Handles Me.Load
        myOpenWord = New List(Of FrmWord)
        myOpenExcel = New List(Of FrmExcel)
        myOpenPDF = New List(Of FrmPDF)

        ' Each view is created once per load and then reused. Navigation only switches Visible and
        ' calls Show, so a view keeps its state between clicks.
        AnzeigeListeIxleRen = New UCIxleRen
        AnzeigeListeBenutzer = New UCBenutzerListe
        AnzeigeListeGesellschaften = New UCGesellschaftenListe
        AnzeigeArbeitsplatzUebersicht = New UCArbeitsplatzUebersicht
        AnzeigeListeIxleRen_Edit = New UCIxleRen_EDIT
        AnzeigeListeGARRIBEXBearbeiten = New UCTCMSEdit
        AnzeigeListeIxleRenAnlageA = New UCAnlageA
        AnzeigeListeIxleRenAnlageB = New UCAnlageB
        AnzeigeListeGARRIBEXArbeitsplatz = New UCTCMSArbeitsplatz
        AnzeigeListeGARRIBEXRolle = New UCTCMSRolleListe
        AnzeigeListeArbeitsplatzZuordnen = New UCArbeitshilfeZuordnen
        AnzeigeListeIxleRenBearbeiten = New UCIxleRenEdit
        AnzeigeDashboardBearbeitungsstand = New UCDashboardBearbeitungsstand
        AnzeigeVorlagen = New UCVorlagen
        ' All views share PanelControl1, each filling it and starting hidden, so setButtonDown
        ' followed by one Show leaves exactly one view visible. A new view needs its creation
        ' above and an entry in Ansichten; without the entry it is never added to the panel or
        ' hidden again.
        For Each ansicht As Control In Ansichten()
            ansicht.Dock = DockStyle.Fill
            ansicht.Visible = False
            PanelControl1.Controls.Add(ansicht)
        Next

        ' alles Ok, Aufruf MainForm; ohne gültige Lizenz gelten die Grenzen der Demo-Lizenz.
        If Not versionCheck() Then
            ' Answering No, or closing the dialog without a code, still continues the start below.
            ' versionCheck runs again after the dialog so that the license state is read once
            ' more.
            If MsgBox("Es ist keine gültige Lizenz registriert. Jetzt einen Freischaltcode eingeben?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' The size and location of the main window are passed along, as for every dialog
                ' opened from this window.
                Dim myfrmLizenz As New ShaddowForm(New frmLizenzEingabe(), Size, Location)
                myfrmLizenz.ShowDialog()
                versionCheck()
            End If
        End If
        ' The database update runs after the license step and before abmelden. abmelden is the
        ' same call that a user change makes, so the window starts in the state of a logged-out
        ' session.
        modUpdateDB.DBUpdate()
        abmelden()
    End Sub

    ''' <summary>
    ''' Builds a new array from the current fields on each call, so it must not be called before
    ''' Load has created the views, or it contains Nothing.
    ''' </summary>
    Private Function Ansichten() As Control()
        Return New Control() {AnzeigeListeIxleRen, AnzeigeListeBenutzer, AnzeigeListeGesellschaften, AnzeigeArbeitsplatzUebersicht,
            AnzeigeListeIxleRen_Edit, AnzeigeListeGARRIBEXBearbeiten, AnzeigeListeIxleRenAnlageA, AnzeigeListeIxleRenAnlageB,
            AnzeigeListeGARRIBEXArbeitsplatz, AnzeigeListeGARRIBEXRolle, AnzeigeListeArbeitsplatzZuordnen, AnzeigeListeIxleRenBearbeiten,
            AnzeigeDashboardBearbeitungsstand, AnzeigeVorlagen}
    End Function
#End Region

#Region "--Navigation"
    ''' <summary>
    ''' Nur der übergebene Knopf ist gedrückt; alle Ansichten und die Kontext-Kategorien werden
    ''' ausgeblendet, der Aufrufer zeigt danach seine eigene an.
    ''' </summary>
    Private Sub setButtonDown(knopf As DevExpress.XtraBars.BarButtonItem)
        ' Only the navigation buttons listed here are released. The filter buttons Bearbeitung,
        ' Kontrolle and Wiederauflage keep their own Down state.
        For Each item As DevExpress.XtraBars.BarButtonItem In New DevExpress.XtraBars.BarButtonItem() {BarButtonIxleRen, BarButtonItemIxleRenA, BarButtonItemIxleRenB,
                BarButtonItemUebersicht, BarButtonArbeitshilfen, BarButtonItemDashboardBZ, BarButtonItemGesellschaftenVerwalten, BarButtonItemBenutzerVerwalten,
                BarButtonItemRolleVerwalten, BarButtonItemAHZuordnen, BarButtonItemGARRIBEXInhaltVerwalten, BarButtonItemVorlagenEdit, BarButtonItemIxleRenBearbeiten}
            ' This is a reference comparison, so exactly the passed button stays pressed. Passing
            ' Nothing releases them all.
            item.Down = item Is knopf
        Next
        For Each ansicht As Control In Ansichten()
            ansicht.Visible = False
        Next
        ' All context categories are hidden here. A handler that needs one must make it visible
        ' after calling setButtonDown, or this loop hides it again.
        RibbonPageCategoryArbeitsplatz.Visible = False
        RibbonPageCategoryRolle.Visible = False
        RibbonPageCategoryVorlage.Visible = False
        RibbonPageCategoryGARRIBEXDatenBearbeiten.Visible = False
    End Sub

    ''' <summary>
    ''' Zähler und Beschriftungen des Arbeitsplatzes neu berechnen.
    ''' </summary>
    Public Sub loadStat()
        ' Both steps are also the ones that open the Arbeitsplatz view, so the counts and captions
        ' match what that view shows.
        AnzeigeLadenGARRIBEXArbeitsplatz()
        setAHCaption_Bearbeitung()
    End Sub

    Private Sub BarButtonArbeitshilfen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonArbeitshilfen.ItemClick
        setButtonDown(BarButtonArbeitshilfen)
        RibbonPageCategoryArbeitsplatz.Visible = True
        ' Clearing the filter before Show makes the view open with the full list. The count that
        ' Filter_kein returns is not used here.
        AnzeigeListeGARRIBEXArbeitsplatz.Filter_kein()
        AnzeigeListeGARRIBEXArbeitsplatz.Show()
        ribbonControl1.SelectedPage = RibbonPage6
        setAHCaption()
    End Sub

    Private Sub BarButtonItemBearbeitung_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemBearbeitung.ItemClick
        ' The three filter buttons act as a group that is set by hand: the clicked one is pressed
        ' and the other two are released.
        BarButtonItemBearbeitung.Down = True
        BarButtonItemKontrolle.Down = False
        BarButtonItemWiederauflage.Down = False
        ' The number returned by the filter goes into the caption. For example, a result of 12
        ' gives "Fertige / unfertige AP (12)".
        BarButtonItemBearbeitung.Caption = "Fertige / unfertige AP (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_kein() & ")"
    End Sub

    Private Sub BarButtonItemKontrolle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemKontrolle.ItemClick
        BarButtonItemBearbeitung.Down = False
        BarButtonItemKontrolle.Down = True
        BarButtonItemWiederauflage.Down = False
        ' The caption is built the same way, from the count that Filter_Kontrolle returns.
        BarButtonItemKontrolle.Caption = "Fällige AP zur Kontrolle (" & AnzeigeListeGARRIBEXArbeitsplatz.Filter_Kontrolle() & ")"
    End Sub

    Private Sub BarButtonItemBenutzerVerwalten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemBenutzerVerwalten.ItemClick
        setButtonDown(BarButtonItemBenutzerVerwalten)
        AnzeigeListeBenutzer.Show()
    End Sub

    Private Sub BarButtonItemRolleVerwalten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRolleVerwalten.ItemClick
        setButtonDown(BarButtonItemRolleVerwalten)
        RibbonPageCategoryRolle.Visible = True
        AnzeigeListeGARRIBEXRolle.Show()
        ribbonControl1.SelectedPage = RibbonPageRolleBearbeiten
    End Sub

    Private Sub BarButtonItemGARRIBEXInhaltVerwalten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGARRIBEXInhaltVerwalten.ItemClick
        setButtonDown(BarButtonItemGARRIBEXInhaltVerwalten)
        RibbonPageCategoryGARRIBEXDatenBearbeiten.Visible = True
        ' Shown first: the view's Load creates the tree state that RefreshTreeList restores.
        AnzeigeListeGARRIBEXBearbeiten.Show()
        AnzeigeListeGARRIBEXBearbeiten.RefreshTreeList()
        ribbonControl1.SelectedPage = RibbonPageGARRIBEXVorlageBearbeiten
    End Sub

    Private Sub BarButtonIxleRen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonIxleRen.ItemClick
        setButtonDown(BarButtonIxleRen)
        ' Reloading before Show makes the view appear with the current tree, not with the state
        ' from its last display.
        AnzeigeListeIxleRen.reloadTreelist()
        AnzeigeListeIxleRen.Show()
    End Sub

    Private Sub BarButtonItemIxleRenA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemIxleRenA.ItemClick
        setButtonDown(BarButtonItemIxleRenA)
        ' The grid is reloaded each time the button is clicked, in the same order as for Anlage B
        ' below.
        AnzeigeListeIxleRenAnlageA.reloadGridView()
        AnzeigeListeIxleRenAnlageA.Show()
    End Sub

    Private Sub BarButtonItemIxleRenB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemIxleRenB.ItemClick
        setButtonDown(BarButtonItemIxleRenB)
        AnzeigeListeIxleRenAnlageB.reloadGridView()
        AnzeigeListeIxleRenAnlageB.Show()
    End Sub

    Private Sub BarButtonItemIxleRenBearbeiten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemIxleRenBearbeiten.ItemClick
        setButtonDown(BarButtonItemIxleRenBearbeiten)
        AnzeigeListeIxleRen_Edit.reloadTreelist()
        AnzeigeListeIxleRen_Edit.Show()
    End Sub

    Private Sub BarButtonItemAHZuordnen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAHZuordnen.ItemClick
        setButtonDown(BarButtonItemAHZuordnen)
        AnzeigeListeArbeitsplatzZuordnen.Show()
    End Sub
#End Region

#Region "--Benutzer"
    Private Sub BarButtonItemChangeUser_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemChangeUser.ItemClick
        ' The session object is logged out first, then the window is reset. PerformClick then
        ' reuses the login button's own handler to show the login.
        angemeldeterBenutzer.abmelden()
        abmelden()
        BarButtonItemLogin.PerformClick()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Dim myfrmPasswort As New ShaddowForm(New frmEditBenutzerPasswort(), Size, Location)
        myfrmPasswort.ShowDialog()
    End Sub

    ''' <summary>
    ''' Jeder Knopf, den ein Recht regelt, wird nur mit diesem Recht angezeigt.
    ''' </summary>
    Private Sub setberechtigungen(meinBenutzer As Benutzer)
        ' Berechtigungsknoepfe builds a new map on each call. Buttons that are not in the map are
        ' never hidden or shown here.
        For Each recht In Berechtigungsknoepfe()
            ' Two buttons share brkServerKonfigurieren, so a user with that right sees both server
            ' buttons, and a user without it sees neither.
            recht.Key.Visibility = If(meinBenutzer.hatBerechtigung(recht.Value), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Next
    End Sub

    Private Sub resetBerechtigung()
        For Each recht In Berechtigungsknoepfe()
            ' Hides every regulated button regardless of the user, leaving only the buttons no
            ' right controls.
            recht.Key.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Next
    End Sub

    ''' <summary>
    ''' One right can control several buttons, for example brkIxleRenBearbeiten controls three. Each
    ''' button has only one right, because a duplicate key makes the From initializer throw.
    ''' </summary>
    Private Function Berechtigungsknoepfe() As Dictionary(Of DevExpress.XtraBars.BarItem, Benutzer.enumBerechtigungsOptionen)
        Return New Dictionary(Of DevExpress.XtraBars.BarItem, Benutzer.enumBerechtigungsOptionen) From {
            {BarButtonItemBenutzerVerwalten, Benutzer.enumBerechtigungsOptionen.brkBenutzerVerwalten},
            {BarButtonItemGARRIBEXInhaltVerwalten, Benutzer.enumBerechtigungsOptionen.brkGARRIBEXInhaltVerwalten},
            {BarButtonItemVorlagenEdit, Benutzer.enumBerechtigungsOptionen.brkGARRIBEXInhaltVerwalten},
            {BarButtonIxleRen, Benutzer.enumBerechtigungsOptionen.brkIxleRenBearbeiten},
            {BarButtonItemIxleRenA, Benutzer.enumBerechtigungsOptionen.brkIxleRenBearbeiten},
            {BarButtonItemIxleRenB, Benutzer.enumBerechtigungsOptionen.brkIxleRenBearbeiten},
            {BarButtonItemRolleVerwalten, Benutzer.enumBerechtigungsOptionen.brkRollenVerwalten},
            {BarButtonArbeitshilfen, Benutzer.enumBerechtigungsOptionen.brkAbeitshilfeVerwalten},
            {BarButtonItemAHZuordnen, Benutzer.enumBerechtigungsOptionen.brkArbeitshilfeZuordnen},
            {BarButtonItemServerEmail, Benutzer.enumBerechtigungsOptionen.brkServerKonfigurieren},
            {BarButtonItemServer, Benutzer.enumBerechtigungsOptionen.brkServerKonfigurieren},
            {BarButtonItemDashboardBZ, Benutzer.enumBerechtigungsOptionen.brkDashboardAnsicht},
            {BarButtonItemIxleRenBearbeiten, Benutzer.enumBerechtigungsOptionen.brkIxleRenVerwalten},
            {BarButtonItemUebersicht, Benutzer.enumBerechtigungsOptionen.brkArbeitsplatzUebersicht}}
    End Function
#End Region

#Region "--Dialoge"
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' A new form is created for each opening and kept in StammdatenFormular.
        StammdatenFormular = New frmStammdaten
        Dim myfrmStammdaten As New ShaddowForm(StammdatenFormular, Size, Location)
        myfrmStammdaten.ShowDialog()
    End Sub

    Private Sub BarButtonItemServerEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemServerEmail.ItemClick
        ' A new frmServer for each opening makes its Load read the EmailServer table again, so the
        ' form shows what is currently stored.
        AnzeigeServerEinstellungen = New frmServer
        Dim myfrmServer As New ShaddowForm(AnzeigeServerEinstellungen, Size, Location)
        myfrmServer.ShowDialog()
    End Sub

    ''' <summary>
    ''' The program is looked up next to the running executable through Application.StartupPath.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        ' Startet das Fernwartungsprogramm neben dem Programm, wie die Bedienungsanleitung.
        Process.Start(Application.StartupPath & "\GARRIBEX_Fernwartung.exe")
    End Sub
#End Region

End Class
