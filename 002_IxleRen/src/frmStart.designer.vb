Partial Class frmStart
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreenStart), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemBenutzerVerwalten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXInhaltVerwalten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonIxleRen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemServerEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRolleVerwalten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemIxleRenA = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemIxleRenB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonArbeitshilfen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAHZuordnen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItemIxleRenBearbeiten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemIxleRenBearbeitenAnlageA = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemIxleRenBearbeitenAnlageB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemChangeUser = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemServer = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItemBearbeitung = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemKontrolle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemWiederauflage = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlagenEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemDashboardBZ = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLizenzverwaltung = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlagenAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlagenDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageAktiv = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageDeaktivieren = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageKopie = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLogin = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRefreshList = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungFolderAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungExport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItemAPKontrolle = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItemAPBearbeiten = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAPEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAPAbschliessen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAPRowEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAPHistorie = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAPRefreshList = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemFileEmailExport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGesellschaftenVerwalten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemUebersicht = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategoryArbeitsplatz = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageCategoryRolle = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPageRolleBearbeiten = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageCategoryVorlage = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPageVorlageBearbeiten = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageCategoryGARRIBEXDatenBearbeiten = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPageGARRIBEXVorlageBearbeiten = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageAnmeldung = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.NoDocumentsView2 = New DevExpress.XtraBars.Docking2010.Views.NoDocuments.NoDocumentsView(Me.components)
        Me.NoDocumentsView1 = New DevExpress.XtraBars.Docking2010.Views.NoDocuments.NoDocumentsView(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControlStart = New DevExpress.XtraEditors.PanelControl()
        Me.LabelGARRIBEX = New System.Windows.Forms.Label()
        Me.LabelRALRETECDODOS = New System.Windows.Forms.Label()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoDocumentsView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoDocumentsView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControlStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlStart.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplashScreenManager1
        '
        SplashScreenManager1.ClosingDelay = 1
        '
        'ribbonControl1
        '
        Me.ribbonControl1.ExpandCollapseItem.Id = 0
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.ribbonControl1.SearchEditItem, Me.BarButtonItem1, Me.BarButtonItemBenutzerVerwalten, Me.BarButtonItemGARRIBEXInhaltVerwalten, Me.BarButtonIxleRen, Me.BarButtonItem5, Me.BarButtonItemServerEmail, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItemRolleVerwalten, Me.BarButtonItemIxleRenA, Me.BarButtonItemIxleRenB, Me.BarButtonArbeitshilfen, Me.BarButtonItem4, Me.BarButtonItemAHZuordnen, Me.BarButtonGroup1, Me.BarButtonItemIxleRenBearbeiten, Me.BarButtonItemIxleRenBearbeitenAnlageA, Me.BarButtonItemIxleRenBearbeitenAnlageB, Me.BarButtonItemChangeUser, Me.BarButtonItem12, Me.BarButtonItemServer, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonGroup2, Me.BarButtonItemBearbeitung, Me.BarButtonItemKontrolle, Me.BarButtonItemWiederauflage, Me.BarButtonItemVorlagenEdit, Me.BarButtonItem6, Me.BarButtonItem11, Me.BarButtonItem22, Me.BarButtonItemDashboardBZ, Me.BarButtonItem23, Me.BarButtonItemLizenzverwaltung, Me.BarButtonItemVorlagenAdd, Me.BarButtonItemVorlagenDelete, Me.BarButtonItemVorlageEdit, Me.BarButtonItemVorlageAktiv, Me.BarButtonItemVorlageDeaktivieren, Me.BarButtonItemVorlageOpen, Me.BarButtonItem2, Me.BarButtonItemVorlageKopie, Me.BarButtonItemLogin, Me.BarButtonItemLogout, Me.BarButtonItemRefreshList, Me.BarButtonItemGARRIBEXVerwaltungOpen, Me.BarButtonItemGARRIBEXVerwaltungListRowEdit, Me.BarButtonItemGARRIBEXVerwaltungDelete, Me.BarButtonItemGARRIBEXVerwaltungEdit, Me.BarButtonItemGARRIBEXVerwaltungDateiImport, Me.BarButtonItemGARRIBEXVerwaltungFolderAdd, Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd, Me.BarButtonItemGARRIBEXVerwaltungExport, Me.BarButtonItem3, Me.BarSubItemAPKontrolle, Me.BarSubItemAPBearbeiten, Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv, Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv, Me.BarButtonItemAPEdit, Me.BarButtonItemAPAbschliessen, Me.BarButtonItemAPRowEdit, Me.BarButtonItemAPHistorie, Me.BarButtonItemAPRefreshList, Me.BarButtonItemExport, Me.BarButtonItemFileEmailExport, Me.BarButtonItemGesellschaftenVerwalten, Me.BarButtonItemUebersicht, Me.BarButtonItem10})
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ribbonControl1.MaxItemId = 77
        Me.ribbonControl1.Name = "ribbonControl1"
        Me.ribbonControl1.OptionsMenuMinWidth = 297
        Me.ribbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategoryArbeitsplatz, Me.RibbonPageCategoryRolle, Me.RibbonPageCategoryVorlage, Me.RibbonPageCategoryGARRIBEXDatenBearbeiten})
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageAnmeldung, Me.RibbonPage2, Me.ribbonPage1, Me.RibbonPage3, Me.RibbonPage4})
        Me.ribbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribbonControl1.Size = New System.Drawing.Size(1938, 231)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Eigener Benutzer"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItemBenutzerVerwalten
        '
        Me.BarButtonItemBenutzerVerwalten.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemBenutzerVerwalten.Caption = "Benutzer"
        Me.BarButtonItemBenutzerVerwalten.Id = 2
        Me.BarButtonItemBenutzerVerwalten.ImageOptions.Image = CType(resources.GetObject("BarButtonItemBenutzerVerwalten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemBenutzerVerwalten.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemBenutzerVerwalten.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemBenutzerVerwalten.Name = "BarButtonItemBenutzerVerwalten"
        '
        'BarButtonItemGARRIBEXInhaltVerwalten
        '
        Me.BarButtonItemGARRIBEXInhaltVerwalten.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemGARRIBEXInhaltVerwalten.Caption = "GARRIBEX Daten bearbeiten"
        Me.BarButtonItemGARRIBEXInhaltVerwalten.Id = 3
        Me.BarButtonItemGARRIBEXInhaltVerwalten.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXInhaltVerwalten.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXInhaltVerwalten.Name = "BarButtonItemGARRIBEXInhaltVerwalten"
        '
        'BarButtonIxleRen
        '
        Me.BarButtonIxleRen.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonIxleRen.Caption = "GARRIBEX"
        Me.BarButtonIxleRen.Id = 4
        Me.BarButtonIxleRen.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonIxleRen.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonIxleRen.Name = "BarButtonIxleRen"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Stammdaten"
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItemServerEmail
        '
        Me.BarButtonItemServerEmail.Caption = "E-Mail Server Dienst"
        Me.BarButtonItemServerEmail.Id = 6
        Me.BarButtonItemServerEmail.ImageOptions.Image = My.Resources.Resources.mail_16x16
        Me.BarButtonItemServerEmail.ImageOptions.LargeImage = My.Resources.Resources.mail_16x16
        Me.BarButtonItemServerEmail.Name = "BarButtonItemServerEmail"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Fernwartung Starten"
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Info"
        Me.BarButtonItem8.Id = 8
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Bedienungsanleitung"
        Me.BarButtonItem9.Id = 9
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItemRolleVerwalten
        '
        Me.BarButtonItemRolleVerwalten.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemRolleVerwalten.Caption = "Rolle"
        Me.BarButtonItemRolleVerwalten.Id = 10
        Me.BarButtonItemRolleVerwalten.ImageOptions.Image = CType(resources.GetObject("BarButtonItemRolleVerwalten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemRolleVerwalten.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemRolleVerwalten.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemRolleVerwalten.Name = "BarButtonItemRolleVerwalten"
        '
        'BarButtonItemIxleRenA
        '
        Me.BarButtonItemIxleRenA.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemIxleRenA.Caption = "Aufgabenerfüllung / Steuerung"
        Me.BarButtonItemIxleRenA.Id = 11
        Me.BarButtonItemIxleRenA.Name = "BarButtonItemIxleRenA"
        '
        'BarButtonItemIxleRenB
        '
        Me.BarButtonItemIxleRenB.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemIxleRenB.Caption = "Geschäftsführung"
        Me.BarButtonItemIxleRenB.Id = 12
        Me.BarButtonItemIxleRenB.Name = "BarButtonItemIxleRenB"
        '
        'BarButtonArbeitshilfen
        '
        Me.BarButtonArbeitshilfen.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonArbeitshilfen.Caption = "Arbeitsplatz"
        Me.BarButtonArbeitshilfen.Id = 13
        Me.BarButtonArbeitshilfen.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonArbeitshilfen.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonArbeitshilfen.Name = "BarButtonArbeitshilfen"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 14
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItemAHZuordnen
        '
        Me.BarButtonItemAHZuordnen.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemAHZuordnen.Caption = "Arbeitshilfen zuordnen"
        Me.BarButtonItemAHZuordnen.Id = 15
        Me.BarButtonItemAHZuordnen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAHZuordnen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAHZuordnen.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAHZuordnen.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAHZuordnen.Name = "BarButtonItemAHZuordnen"
        Me.BarButtonItemAHZuordnen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 16
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonItemIxleRenBearbeiten
        '
        Me.BarButtonItemIxleRenBearbeiten.Caption = "GARRIBEX"
        Me.BarButtonItemIxleRenBearbeiten.Id = 17
        Me.BarButtonItemIxleRenBearbeiten.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemIxleRenBearbeiten.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemIxleRenBearbeiten.Name = "BarButtonItemIxleRenBearbeiten"
        '
        'BarButtonItemIxleRenBearbeitenAnlageA
        '
        Me.BarButtonItemIxleRenBearbeitenAnlageA.Caption = "Aufgabenerfüllung / Steuerung"
        Me.BarButtonItemIxleRenBearbeitenAnlageA.Enabled = False
        Me.BarButtonItemIxleRenBearbeitenAnlageA.Id = 18
        Me.BarButtonItemIxleRenBearbeitenAnlageA.Name = "BarButtonItemIxleRenBearbeitenAnlageA"
        Me.BarButtonItemIxleRenBearbeitenAnlageA.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemIxleRenBearbeitenAnlageB
        '
        Me.BarButtonItemIxleRenBearbeitenAnlageB.Caption = "Geschäftsführung"
        Me.BarButtonItemIxleRenBearbeitenAnlageB.Enabled = False
        Me.BarButtonItemIxleRenBearbeitenAnlageB.Id = 19
        Me.BarButtonItemIxleRenBearbeitenAnlageB.Name = "BarButtonItemIxleRenBearbeitenAnlageB"
        Me.BarButtonItemIxleRenBearbeitenAnlageB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemChangeUser
        '
        Me.BarButtonItemChangeUser.Caption = "Benutzer wechseln"
        Me.BarButtonItemChangeUser.Id = 20
        Me.BarButtonItemChangeUser.ImageOptions.Image = CType(resources.GetObject("BarButtonItemChangeUser.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemChangeUser.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemChangeUser.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemChangeUser.Name = "BarButtonItemChangeUser"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Passwort ändern"
        Me.BarButtonItem12.Id = 21
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItemServer
        '
        Me.BarButtonItemServer.Caption = "Server"
        Me.BarButtonItemServer.Id = 22
        Me.BarButtonItemServer.ImageOptions.Image = My.Resources.Resources.database_16x16
        Me.BarButtonItemServer.ImageOptions.LargeImage = My.Resources.Resources.database_32x32
        Me.BarButtonItemServer.Name = "BarButtonItemServer"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.AccessibleDescription = "Bearbeitung"
        Me.BarButtonItem13.Caption = "Bearbeitung"
        Me.BarButtonItem13.Id = 23
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Kontrolle"
        Me.BarButtonItem14.Id = 24
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Wiederauflage"
        Me.BarButtonItem15.Id = 25
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Wiederauflage"
        Me.BarButtonItem16.Id = 26
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Alle"
        Me.BarButtonItem17.Id = 27
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Kontrolle"
        Me.BarButtonItem18.Id = 28
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Alle"
        Me.BarButtonItem19.Id = 29
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Kontrolle"
        Me.BarButtonItem20.Id = 30
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "bearbeitung"
        Me.BarButtonItem21.Id = 31
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 32
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarButtonItemBearbeitung
        '
        Me.BarButtonItemBearbeitung.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemBearbeitung.Caption = "Bearbeitung"
        Me.BarButtonItemBearbeitung.Down = True
        Me.BarButtonItemBearbeitung.GroupIndex = 1
        Me.BarButtonItemBearbeitung.Id = 33
        Me.BarButtonItemBearbeitung.ImageOptions.Image = My.Resources.Resources.edit_16x16
        Me.BarButtonItemBearbeitung.ImageOptions.LargeImage = My.Resources.Resources.edit_32x32
        Me.BarButtonItemBearbeitung.Name = "BarButtonItemBearbeitung"
        '
        'BarButtonItemKontrolle
        '
        Me.BarButtonItemKontrolle.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemKontrolle.Caption = "Kontrolle"
        Me.BarButtonItemKontrolle.GroupIndex = 1
        Me.BarButtonItemKontrolle.Id = 34
        Me.BarButtonItemKontrolle.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.BarButtonItemKontrolle.ImageOptions.LargeImage = My.Resources.Resources.apply_32x32
        Me.BarButtonItemKontrolle.Name = "BarButtonItemKontrolle"
        '
        'BarButtonItemWiederauflage
        '
        Me.BarButtonItemWiederauflage.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemWiederauflage.Caption = "Wiederauflage"
        Me.BarButtonItemWiederauflage.GroupIndex = 1
        Me.BarButtonItemWiederauflage.Id = 35
        Me.BarButtonItemWiederauflage.ImageOptions.Image = My.Resources.Resources.historyitem_16x16
        Me.BarButtonItemWiederauflage.ImageOptions.LargeImage = My.Resources.Resources.historyitem_32x32
        Me.BarButtonItemWiederauflage.Name = "BarButtonItemWiederauflage"
        '
        'BarButtonItemVorlagenEdit
        '
        Me.BarButtonItemVorlagenEdit.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemVorlagenEdit.Caption = "Vorlagen einspielen"
        Me.BarButtonItemVorlagenEdit.Id = 36
        Me.BarButtonItemVorlagenEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVorlagenEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVorlagenEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemVorlagenEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemVorlagenEdit.Name = "BarButtonItemVorlagenEdit"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Hinzufügen"
        Me.BarButtonItem6.Id = 37
        Me.BarButtonItem6.ImageOptions.SvgImage = My.Resources.Resources.actions_addcircled
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Bearbeiten"
        Me.BarButtonItem11.Id = 38
        Me.BarButtonItem11.ImageOptions.SvgImage = My.Resources.Resources.actions_edit
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Löschen"
        Me.BarButtonItem22.Id = 39
        Me.BarButtonItem22.ImageOptions.SvgImage = My.Resources.Resources.actions_deletecircled
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItemDashboardBZ
        '
        Me.BarButtonItemDashboardBZ.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemDashboardBZ.Caption = "Bearbeitungsstand"
        Me.BarButtonItemDashboardBZ.Id = 40
        Me.BarButtonItemDashboardBZ.ImageOptions.SvgImage = My.Resources.Resources.charttype_pie3d
        Me.BarButtonItemDashboardBZ.Name = "BarButtonItemDashboardBZ"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Online Update"
        Me.BarButtonItem23.Id = 41
        Me.BarButtonItem23.ImageOptions.Image = CType(resources.GetObject("BarButtonItem23.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem23.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItemLizenzverwaltung
        '
        Me.BarButtonItemLizenzverwaltung.Caption = "Lizenzverwaltung"
        Me.BarButtonItemLizenzverwaltung.Id = 42
        Me.BarButtonItemLizenzverwaltung.ImageOptions.SvgImage = My.Resources.Resources.bo_contact
        Me.BarButtonItemLizenzverwaltung.Name = "BarButtonItemLizenzverwaltung"
        '
        'BarButtonItemVorlagenAdd
        '
        Me.BarButtonItemVorlagenAdd.Caption = "Einspielen"
        Me.BarButtonItemVorlagenAdd.Id = 43
        Me.BarButtonItemVorlagenAdd.ImageOptions.SvgImage = My.Resources.Resources.actions_addcircled
        Me.BarButtonItemVorlagenAdd.Name = "BarButtonItemVorlagenAdd"
        '
        'BarButtonItemVorlagenDelete
        '
        Me.BarButtonItemVorlagenDelete.Caption = "Löschen"
        Me.BarButtonItemVorlagenDelete.Id = 44
        Me.BarButtonItemVorlagenDelete.ImageOptions.SvgImage = My.Resources.Resources.actions_deletecircled
        Me.BarButtonItemVorlagenDelete.Name = "BarButtonItemVorlagenDelete"
        '
        'BarButtonItemVorlageEdit
        '
        Me.BarButtonItemVorlageEdit.Caption = "Eintrag bearbeiten"
        Me.BarButtonItemVorlageEdit.Id = 45
        Me.BarButtonItemVorlageEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVorlageEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVorlageEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemVorlageEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemVorlageEdit.Name = "BarButtonItemVorlageEdit"
        '
        'BarButtonItemVorlageAktiv
        '
        Me.BarButtonItemVorlageAktiv.Caption = "Aktivieren"
        Me.BarButtonItemVorlageAktiv.Id = 46
        Me.BarButtonItemVorlageAktiv.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemVorlageAktiv.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemVorlageAktiv.Name = "BarButtonItemVorlageAktiv"
        '
        'BarButtonItemVorlageDeaktivieren
        '
        Me.BarButtonItemVorlageDeaktivieren.Caption = "Deaktivieren"
        Me.BarButtonItemVorlageDeaktivieren.Id = 47
        Me.BarButtonItemVorlageDeaktivieren.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemVorlageDeaktivieren.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemVorlageDeaktivieren.Name = "BarButtonItemVorlageDeaktivieren"
        '
        'BarButtonItemVorlageOpen
        '
        Me.BarButtonItemVorlageOpen.Caption = "Datei bearbeiten"
        Me.BarButtonItemVorlageOpen.Id = 48
        Me.BarButtonItemVorlageOpen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVorlageOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVorlageOpen.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemVorlageOpen.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemVorlageOpen.Name = "BarButtonItemVorlageOpen"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Aktualisieren"
        Me.BarButtonItem2.Id = 49
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItemVorlageKopie
        '
        Me.BarButtonItemVorlageKopie.Caption = "Kopie erstellen"
        Me.BarButtonItemVorlageKopie.Id = 50
        Me.BarButtonItemVorlageKopie.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVorlageKopie.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVorlageKopie.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemVorlageKopie.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemVorlageKopie.Name = "BarButtonItemVorlageKopie"
        '
        'BarButtonItemLogin
        '
        Me.BarButtonItemLogin.Caption = "Anmelden"
        Me.BarButtonItemLogin.Id = 51
        Me.BarButtonItemLogin.ImageOptions.SvgImage = My.Resources.Resources.security_key
        Me.BarButtonItemLogin.Name = "BarButtonItemLogin"
        '
        'BarButtonItemLogout
        '
        Me.BarButtonItemLogout.Caption = "Abmelden"
        Me.BarButtonItemLogout.Id = 52
        Me.BarButtonItemLogout.ImageOptions.SvgImage = My.Resources.Resources._private
        Me.BarButtonItemLogout.Name = "BarButtonItemLogout"
        Me.BarButtonItemLogout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemRefreshList
        '
        Me.BarButtonItemRefreshList.Caption = "Aktualisieren"
        Me.BarButtonItemRefreshList.Id = 53
        Me.BarButtonItemRefreshList.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRefreshList.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRefreshList.Name = "BarButtonItemRefreshList"
        '
        'BarButtonItemGARRIBEXVerwaltungOpen
        '
        Me.BarButtonItemGARRIBEXVerwaltungOpen.Caption = "Öffnen"
        Me.BarButtonItemGARRIBEXVerwaltungOpen.Enabled = False
        Me.BarButtonItemGARRIBEXVerwaltungOpen.Id = 54
        Me.BarButtonItemGARRIBEXVerwaltungOpen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungOpen.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungOpen.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungOpen.Name = "BarButtonItemGARRIBEXVerwaltungOpen"
        '
        'BarButtonItemGARRIBEXVerwaltungListRowEdit
        '
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit.Caption = "Bearbeiten"
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit.Id = 55
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungListRowEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungListRowEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungListRowEdit.Name = "BarButtonItemGARRIBEXVerwaltungListRowEdit"
        '
        'BarButtonItemGARRIBEXVerwaltungDelete
        '
        Me.BarButtonItemGARRIBEXVerwaltungDelete.Caption = "Löschen"
        Me.BarButtonItemGARRIBEXVerwaltungDelete.Enabled = False
        Me.BarButtonItemGARRIBEXVerwaltungDelete.Id = 56
        Me.BarButtonItemGARRIBEXVerwaltungDelete.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungDelete.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungDelete.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungDelete.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungDelete.Name = "BarButtonItemGARRIBEXVerwaltungDelete"
        '
        'BarButtonItemGARRIBEXVerwaltungEdit
        '
        Me.BarButtonItemGARRIBEXVerwaltungEdit.Caption = "Bearbeiten"
        Me.BarButtonItemGARRIBEXVerwaltungEdit.Enabled = False
        Me.BarButtonItemGARRIBEXVerwaltungEdit.Id = 57
        Me.BarButtonItemGARRIBEXVerwaltungEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungEdit.Name = "BarButtonItemGARRIBEXVerwaltungEdit"
        Me.BarButtonItemGARRIBEXVerwaltungEdit.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemGARRIBEXVerwaltungDateiImport
        '
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport.Caption = "Datei importieren"
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport.Id = 58
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungDateiImport.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungDateiImport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungDateiImport.Name = "BarButtonItemGARRIBEXVerwaltungDateiImport"
        '
        'BarButtonItemGARRIBEXVerwaltungFolderAdd
        '
        Me.BarButtonItemGARRIBEXVerwaltungFolderAdd.Caption = "Erstellen"
        Me.BarButtonItemGARRIBEXVerwaltungFolderAdd.Id = 59
        Me.BarButtonItemGARRIBEXVerwaltungFolderAdd.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungFolderAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungFolderAdd.Name = "BarButtonItemGARRIBEXVerwaltungFolderAdd"
        '
        'BarButtonItemGARRIBEXVerwaltungVorlageAdd
        '
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Caption = "Vorlage einfügen"
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Id = 60
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungVorlageAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungVorlageAdd.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd.Name = "BarButtonItemGARRIBEXVerwaltungVorlageAdd"
        '
        'BarButtonItemGARRIBEXVerwaltungExport
        '
        Me.BarButtonItemGARRIBEXVerwaltungExport.Caption = "Exportieren"
        Me.BarButtonItemGARRIBEXVerwaltungExport.Enabled = False
        Me.BarButtonItemGARRIBEXVerwaltungExport.Id = 61
        Me.BarButtonItemGARRIBEXVerwaltungExport.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungExport.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungExport.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGARRIBEXVerwaltungExport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGARRIBEXVerwaltungExport.Name = "BarButtonItemGARRIBEXVerwaltungExport"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Löschen"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 62
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarSubItemAPKontrolle
        '
        Me.BarSubItemAPKontrolle.Caption = "Kontrolle von"
        Me.BarSubItemAPKontrolle.Enabled = False
        Me.BarSubItemAPKontrolle.Id = 63
        Me.BarSubItemAPKontrolle.ImageOptions.Image = CType(resources.GetObject("BarSubItemAPKontrolle.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItemAPKontrolle.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItemAPKontrolle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItemAPKontrolle.Name = "BarSubItemAPKontrolle"
        '
        'BarSubItemAPBearbeiten
        '
        Me.BarSubItemAPBearbeiten.Caption = "Bearbeitbar von"
        Me.BarSubItemAPBearbeiten.Enabled = False
        Me.BarSubItemAPBearbeiten.Id = 64
        Me.BarSubItemAPBearbeiten.ImageOptions.Image = CType(resources.GetObject("BarSubItemAPBearbeiten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItemAPBearbeiten.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItemAPBearbeiten.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItemAPBearbeiten.Name = "BarSubItemAPBearbeiten"
        '
        'BarButtonItemGARRIBEXVerwaltungListRowAktiv
        '
        Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Caption = "Aktivieren"
        Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Id = 65
        Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv.ImageOptions.SvgImage = My.Resources.Resources.group
        Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv.Name = "BarButtonItemGARRIBEXVerwaltungListRowAktiv"
        '
        'BarButtonItemGARRIBEXVerwaltungListRowDeaktiv
        '
        Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Caption = "Deaktivieren"
        Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Id = 66
        Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.ImageOptions.SvgImage = My.Resources.Resources.hidedetail
        Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv.Name = "BarButtonItemGARRIBEXVerwaltungListRowDeaktiv"
        '
        'BarButtonItemAPEdit
        '
        Me.BarButtonItemAPEdit.Caption = "Bearbeiten"
        Me.BarButtonItemAPEdit.Id = 67
        Me.BarButtonItemAPEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAPEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAPEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAPEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAPEdit.Name = "BarButtonItemAPEdit"
        '
        'BarButtonItemAPAbschliessen
        '
        Me.BarButtonItemAPAbschliessen.Caption = "Abschließen"
        Me.BarButtonItemAPAbschliessen.Id = 68
        Me.BarButtonItemAPAbschliessen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAPAbschliessen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAPAbschliessen.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAPAbschliessen.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAPAbschliessen.Name = "BarButtonItemAPAbschliessen"
        '
        'BarButtonItemAPRowEdit
        '
        Me.BarButtonItemAPRowEdit.Caption = "Zeile bearbeiten"
        Me.BarButtonItemAPRowEdit.Id = 69
        Me.BarButtonItemAPRowEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAPRowEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAPRowEdit.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAPRowEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAPRowEdit.Name = "BarButtonItemAPRowEdit"
        '
        'BarButtonItemAPHistorie
        '
        Me.BarButtonItemAPHistorie.Caption = "Historie öffnen"
        Me.BarButtonItemAPHistorie.Id = 70
        Me.BarButtonItemAPHistorie.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAPHistorie.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAPHistorie.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAPHistorie.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAPHistorie.Name = "BarButtonItemAPHistorie"
        '
        'BarButtonItemAPRefreshList
        '
        Me.BarButtonItemAPRefreshList.Caption = "Aktualisieren"
        Me.BarButtonItemAPRefreshList.Id = 71
        Me.BarButtonItemAPRefreshList.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAPRefreshList.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAPRefreshList.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAPRefreshList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAPRefreshList.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemAPRefreshList.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemAPRefreshList.Name = "BarButtonItemAPRefreshList"
        '
        'BarButtonItemExport
        '
        Me.BarButtonItemExport.Caption = "Exportieren"
        Me.BarButtonItemExport.Id = 72
        Me.BarButtonItemExport.ImageOptions.Image = My.Resources.Resources.exportfile_16x16
        Me.BarButtonItemExport.ImageOptions.LargeImage = My.Resources.Resources.exportfile_32x32
        Me.BarButtonItemExport.Name = "BarButtonItemExport"
        '
        'BarButtonItemFileEmailExport
        '
        Me.BarButtonItemFileEmailExport.Caption = "E-Mail-Export"
        Me.BarButtonItemFileEmailExport.Id = 73
        Me.BarButtonItemFileEmailExport.ImageOptions.Image = My.Resources.Resources.attach_16x16
        Me.BarButtonItemFileEmailExport.ImageOptions.LargeImage = My.Resources.Resources.attach_32x32
        Me.BarButtonItemFileEmailExport.Name = "BarButtonItemFileEmailExport"
        Me.BarButtonItemFileEmailExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemGesellschaftenVerwalten
        '
        Me.BarButtonItemGesellschaftenVerwalten.Caption = "Organisationseinheit"
        Me.BarButtonItemGesellschaftenVerwalten.Id = 74
        Me.BarButtonItemGesellschaftenVerwalten.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGesellschaftenVerwalten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGesellschaftenVerwalten.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemGesellschaftenVerwalten.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemGesellschaftenVerwalten.Name = "BarButtonItemGesellschaftenVerwalten"
        '
        'BarButtonItemUebersicht
        '
        Me.BarButtonItemUebersicht.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItemUebersicht.Caption = "Übersicht"
        Me.BarButtonItemUebersicht.Id = 75
        Me.BarButtonItemUebersicht.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUebersicht.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUebersicht.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemUebersicht.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemUebersicht.Name = "BarButtonItemUebersicht"
        '
        'RibbonPageCategoryArbeitsplatz
        '
        Me.RibbonPageCategoryArbeitsplatz.Name = "RibbonPageCategoryArbeitsplatz"
        Me.RibbonPageCategoryArbeitsplatz.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage6})
        Me.RibbonPageCategoryArbeitsplatz.Text = "Arbeitspapiere"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup20, Me.RibbonPageGroup10, Me.RibbonPageGroup21})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Filter - Optionen"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemAPEdit)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemAPAbschliessen)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemAPRowEdit)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemAPHistorie)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemExport)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItemFileEmailExport)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.Text = "Arbeitspapier"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItemBearbeitung)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItemKontrolle)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItemWiederauflage)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Übersicht"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItemAPRefreshList)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "Liste"
        '
        'RibbonPageCategoryRolle
        '
        Me.RibbonPageCategoryRolle.Name = "RibbonPageCategoryRolle"
        Me.RibbonPageCategoryRolle.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageRolleBearbeiten})
        Me.RibbonPageCategoryRolle.Text = "Rolle - Optionen"
        '
        'RibbonPageRolleBearbeiten
        '
        Me.RibbonPageRolleBearbeiten.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9})
        Me.RibbonPageRolleBearbeiten.Name = "RibbonPageRolleBearbeiten"
        Me.RibbonPageRolleBearbeiten.Text = "Rolle bearbeiten"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Rolle"
        '
        'RibbonPageCategoryVorlage
        '
        Me.RibbonPageCategoryVorlage.Name = "RibbonPageCategoryVorlage"
        Me.RibbonPageCategoryVorlage.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageVorlageBearbeiten})
        Me.RibbonPageCategoryVorlage.Text = "Vorlage Optionen"
        '
        'RibbonPageVorlageBearbeiten
        '
        Me.RibbonPageVorlageBearbeiten.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12, Me.RibbonPageGroup13})
        Me.RibbonPageVorlageBearbeiten.Name = "RibbonPageVorlageBearbeiten"
        Me.RibbonPageVorlageBearbeiten.Text = "Vorlage bearbeiten"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlagenAdd)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlagenDelete)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlageEdit)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlageAktiv)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlageDeaktivieren)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlageOpen)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItemVorlageKopie)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Vorlage"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Liste"
        '
        'RibbonPageCategoryGARRIBEXDatenBearbeiten
        '
        Me.RibbonPageCategoryGARRIBEXDatenBearbeiten.Name = "RibbonPageCategoryGARRIBEXDatenBearbeiten"
        Me.RibbonPageCategoryGARRIBEXDatenBearbeiten.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageGARRIBEXVorlageBearbeiten})
        Me.RibbonPageCategoryGARRIBEXDatenBearbeiten.Text = "GARRIBEX bearbeiten"
        '
        'RibbonPageGARRIBEXVorlageBearbeiten
        '
        Me.RibbonPageGARRIBEXVorlageBearbeiten.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup15, Me.RibbonPageGroup19, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup18})
        Me.RibbonPageGARRIBEXVorlageBearbeiten.Name = "RibbonPageGARRIBEXVorlageBearbeiten"
        Me.RibbonPageGARRIBEXVorlageBearbeiten.Text = "GARRIBEX Daten bearbeiten"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungOpen)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungEdit)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungDelete)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungExport)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItemAPKontrolle)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItemAPBearbeiten)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Datei"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungFolderAdd)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.Text = "Ordner"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItemRefreshList)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Liste"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungDateiImport)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungVorlageAdd)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "Neu anlegen"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungListRowEdit)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungListRowAktiv)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItemGARRIBEXVerwaltungListRowDeaktiv)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "Zeile"
        '
        'RibbonPageAnmeldung
        '
        Me.RibbonPageAnmeldung.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14})
        Me.RibbonPageAnmeldung.Name = "RibbonPageAnmeldung"
        Me.RibbonPageAnmeldung.Text = "Anmeldung"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItemLogin)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItemLogout)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup2, Me.RibbonPageGroup8, Me.RibbonPageGroup11})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Ansichten"
        Me.RibbonPage2.Visible = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonIxleRen)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItemIxleRenA)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItemIxleRenB)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "GARRIBEX Board"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItemUebersicht)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonArbeitshilfen)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "GARRIBEX Bearbeiten"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItemChangeUser)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Benutzer"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItemDashboardBZ)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "GARRIBEX Dashboard"
        '
        'ribbonPage1
        '
        Me.ribbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribbonPageGroup1, Me.RibbonPageGroup7})
        Me.ribbonPage1.Name = "ribbonPage1"
        Me.ribbonPage1.Text = "Verwaltung"
        Me.ribbonPage1.Visible = False
        '
        'ribbonPageGroup1
        '
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemGesellschaftenVerwalten)
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemBenutzerVerwalten)
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemRolleVerwalten)
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemAHZuordnen)
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemGARRIBEXInhaltVerwalten)
        Me.ribbonPageGroup1.ItemLinks.Add(Me.BarButtonItemVorlagenEdit)
        Me.ribbonPageGroup1.Name = "ribbonPageGroup1"
        Me.ribbonPageGroup1.Text = "Ansicht"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItemIxleRenBearbeiten)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItemIxleRenBearbeitenAnlageA)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItemIxleRenBearbeitenAnlageB)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Anpassen"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Einstellungen"
        Me.RibbonPage3.Visible = False
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItemServerEmail)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItemServer)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Einstellungen"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Hilfe"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Bedienungsanleitung"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItemLizenzverwaltung)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Support"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "open_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(1, "open_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(2, "word-icon-png-3999-32px.png")
        Me.ImageCollection1.Images.SetKeyName(3, "word-icon-png-3999-32px_neu.png")
        Me.ImageCollection1.Images.SetKeyName(4, "ppoint-rot-48.png")
        Me.ImageCollection1.Images.SetKeyName(5, "excel-icon-png-3999-32px.png")
        '
        'DocumentManager1
        '
        Me.DocumentManager1.View = Me.NoDocumentsView2
        Me.DocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.NoDocumentsView2})
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControlStart)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 231)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1938, 295)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControlStart
        '
        Me.PanelControlStart.Appearance.BackColor = System.Drawing.Color.DarkBlue
        Me.PanelControlStart.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.PanelControlStart.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControlStart.Appearance.Options.UseBackColor = True
        Me.PanelControlStart.Appearance.Options.UseBorderColor = True
        Me.PanelControlStart.Appearance.Options.UseForeColor = True
        Me.PanelControlStart.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlStart.Controls.Add(Me.LabelGARRIBEX)
        Me.PanelControlStart.Controls.Add(Me.LabelRALRETECDODOS)
        Me.PanelControlStart.Location = New System.Drawing.Point(255, 129)
        Me.PanelControlStart.Name = "PanelControlStart"
        Me.PanelControlStart.Size = New System.Drawing.Size(630, 99)
        Me.PanelControlStart.TabIndex = 0
        '
        'LabelGARRIBEX
        '
        Me.LabelGARRIBEX.AutoSize = True
        Me.LabelGARRIBEX.BackColor = System.Drawing.Color.Transparent
        Me.LabelGARRIBEX.Font = New System.Drawing.Font("Arial", 32.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGARRIBEX.ForeColor = System.Drawing.Color.White
        Me.LabelGARRIBEX.Location = New System.Drawing.Point(-286, -34)
        Me.LabelGARRIBEX.Name = "LabelGARRIBEX"
        Me.LabelGARRIBEX.Size = New System.Drawing.Size(1176, 75)
        Me.LabelGARRIBEX.TabIndex = 1
        Me.LabelGARRIBEX.Text = "Tax Compliance Management System"
        '
        'LabelRALRETECDODOS
        '
        Me.LabelRALRETECDODOS.AutoSize = True
        Me.LabelRALRETECDODOS.BackColor = System.Drawing.Color.Transparent
        Me.LabelRALRETECDODOS.Font = New System.Drawing.Font("Arial", 40.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRALRETECDODOS.ForeColor = System.Drawing.Color.White
        Me.LabelRALRETECDODOS.Location = New System.Drawing.Point(194, -34)
        Me.LabelRALRETECDODOS.Name = "LabelRALRETECDODOS"
        Me.LabelRALRETECDODOS.Size = New System.Drawing.Size(1388, 93)
        Me.LabelRALRETECDODOS.TabIndex = 0
        Me.LabelRALRETECDODOS.Text = "BEISPIEL • KANZLEI • GARRIBEX BOARD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Anlage hinzufügen"
        Me.BarButtonItem10.Id = 76
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'frmStart
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1938, 526)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ribbonControl1)
        Me.IconOptions.Image = My.Resources.Resources.GARRIBEX1
        Me.IconOptions.LargeImage = My.Resources.Resources.GARRIBEX1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmStart"
        Me.Ribbon = Me.ribbonControl1
        Me.Text = "GARRIBEX BOARD"
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoDocumentsView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoDocumentsView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControlStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlStart.ResumeLayout(False)
        Me.PanelControlStart.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
