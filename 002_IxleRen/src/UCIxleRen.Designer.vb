<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCIxleRen
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCIxleRen))
        Me.GARRIBEX = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.colReferenz = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTitel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colJa = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNein = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPflichteinhaltung_J = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPflichteinhaltung_N = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNA = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colStandam = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colWiederaufnameam = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colWiederaufnamedurch = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colKontrolleam = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colKontrolledurch = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNettorisiko = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSichtbar = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colisBold = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNAVorhanden = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colKontrolleVorhanden = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNettoRisikoVorhanden = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.cplRefTCMSAHID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistFreigegeben = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.IxleRenDataSet4 = New IxleRen.IXLERENDataSet()
        Me.IxleRenDataSet3 = New IxleRen.IXLERENDataSet()
        Me.IxleRenDataSet2 = New IxleRen.IXLERENDataSet()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.TreeViewIxleRenTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarButtonItemOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemKontrolle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRe = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemOpenHistorie = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.AnredeTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.AnredeTableAdapter()
        Me.View_IxleRenTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter()
        Me.View_IxleRenTableAdapter2 = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter()
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand5 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand6 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand4 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GARRIBEX
        '
        Me.GARRIBEX.Caption = "GARRIBEX Board"
        Me.GARRIBEX.Name = "GARRIBEX"
        Me.GARRIBEX.Visible = False
        '
        'TreeList1
        '
        Me.TreeList1.Bands.AddRange(New DevExpress.XtraTreeList.Columns.TreeListBand() {Me.treeListBand3, Me.treeListBand2, Me.treeListBand1})
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colReferenz, Me.colTitel, Me.colNettorisiko, Me.colNA, Me.colJa, Me.colNein, Me.colStandam, Me.colWiederaufnameam, Me.colWiederaufnamedurch, Me.colKontrolleam, Me.colKontrolledurch, Me.colSichtbar, Me.colArbeitshilfeID, Me.colisBold, Me.colNAVorhanden, Me.colKontrolleVorhanden, Me.colNettoRisikoVorhanden, Me.cplRefTCMSAHID, Me.colistFreigegeben, Me.colPflichteinhaltung_J, Me.colPflichteinhaltung_N})
        Me.TreeList1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeList1.CustomizationFormBounds = New System.Drawing.Rectangle(581, 402, 379, 330)
        Me.TreeList1.DataMember = "View_IxleRen"
        Me.TreeList1.DataSource = Me.IxleRenDataSet4
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Location = New System.Drawing.Point(0, 0)
        Me.TreeList1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsBehavior.ReadOnly = True
        Me.TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TreeList1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreeList1.Size = New System.Drawing.Size(1496, 876)
        Me.TreeList1.TabIndex = 0
        '
        'colReferenz
        '
        Me.colReferenz.Caption = " "
        Me.colReferenz.FieldName = "Referenz"
        Me.colReferenz.Name = "colReferenz"
        Me.colReferenz.Visible = True
        Me.colReferenz.VisibleIndex = 0
        Me.colReferenz.Width = 92
        '
        'colTitel
        '
        Me.colTitel.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colTitel.AppearanceHeader.Options.UseFont = True
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 1
        Me.colTitel.Width = 430
        '
        'colJa
        '
        Me.colJa.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colJa.AppearanceHeader.Options.UseFont = True
        Me.colJa.AppearanceHeader.Options.UseTextOptions = True
        Me.colJa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJa.Caption = "Ja"
        Me.colJa.FieldName = "ZF_J"
        Me.colJa.Name = "colJa"
        Me.colJa.Visible = True
        Me.colJa.VisibleIndex = 2
        Me.colJa.Width = 102
        '
        'colNein
        '
        Me.colNein.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colNein.AppearanceHeader.Options.UseFont = True
        Me.colNein.AppearanceHeader.Options.UseTextOptions = True
        Me.colNein.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNein.Caption = "Nein"
        Me.colNein.FieldName = "ZF_N"
        Me.colNein.Name = "colNein"
        Me.colNein.Visible = True
        Me.colNein.VisibleIndex = 3
        Me.colNein.Width = 102
        '
        'colPflichteinhaltung_J
        '
        Me.colPflichteinhaltung_J.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colPflichteinhaltung_J.AppearanceHeader.Options.UseFont = True
        Me.colPflichteinhaltung_J.AppearanceHeader.Options.UseTextOptions = True
        Me.colPflichteinhaltung_J.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPflichteinhaltung_J.Caption = "Ja"
        Me.colPflichteinhaltung_J.FieldName = "Ja"
        Me.colPflichteinhaltung_J.Name = "colPflichteinhaltung_J"
        Me.colPflichteinhaltung_J.Visible = True
        Me.colPflichteinhaltung_J.VisibleIndex = 4
        '
        'colPflichteinhaltung_N
        '
        Me.colPflichteinhaltung_N.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colPflichteinhaltung_N.AppearanceHeader.Options.UseFont = True
        Me.colPflichteinhaltung_N.AppearanceHeader.Options.UseTextOptions = True
        Me.colPflichteinhaltung_N.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPflichteinhaltung_N.Caption = "Nein"
        Me.colPflichteinhaltung_N.FieldName = "Nein"
        Me.colPflichteinhaltung_N.Name = "colPflichteinhaltung_N"
        Me.colPflichteinhaltung_N.Visible = True
        Me.colPflichteinhaltung_N.VisibleIndex = 5
        '
        'colNA
        '
        Me.colNA.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colNA.AppearanceHeader.Options.UseFont = True
        Me.colNA.Caption = "n.a."
        Me.colNA.FieldName = "NA"
        Me.colNA.Name = "colNA"
        Me.colNA.Width = 110
        '
        'colStandam
        '
        Me.colStandam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colStandam.AppearanceHeader.Options.UseFont = True
        Me.colStandam.FieldName = "Stand am"
        Me.colStandam.Name = "colStandam"
        Me.colStandam.Visible = True
        Me.colStandam.VisibleIndex = 6
        Me.colStandam.Width = 110
        '
        'colWiederaufnameam
        '
        Me.colWiederaufnameam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnameam.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnameam.AppearanceHeader.Options.UseTextOptions = True
        Me.colWiederaufnameam.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colWiederaufnameam.Caption = "Wiederaufnahme am"
        Me.colWiederaufnameam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnameam.Name = "colWiederaufnameam"
        Me.colWiederaufnameam.Visible = True
        Me.colWiederaufnameam.VisibleIndex = 7
        Me.colWiederaufnameam.Width = 111
        '
        'colWiederaufnamedurch
        '
        Me.colWiederaufnamedurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnamedurch.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnamedurch.Caption = "durch"
        Me.colWiederaufnamedurch.FieldName = "Wiederaufnahme durch"
        Me.colWiederaufnamedurch.Name = "colWiederaufnamedurch"
        Me.colWiederaufnamedurch.Visible = True
        Me.colWiederaufnamedurch.VisibleIndex = 8
        Me.colWiederaufnamedurch.Width = 112
        '
        'colKontrolleam
        '
        Me.colKontrolleam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolleam.AppearanceHeader.Options.UseFont = True
        Me.colKontrolleam.Caption = "am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.VisibleIndex = 9
        Me.colKontrolleam.Width = 92
        '
        'colKontrolledurch
        '
        Me.colKontrolledurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolledurch.AppearanceHeader.Options.UseFont = True
        Me.colKontrolledurch.Caption = "durch"
        Me.colKontrolledurch.FieldName = "Kontrolle durch"
        Me.colKontrolledurch.Name = "colKontrolledurch"
        Me.colKontrolledurch.Visible = True
        Me.colKontrolledurch.VisibleIndex = 10
        Me.colKontrolledurch.Width = 93
        '
        'colNettorisiko
        '
        Me.colNettorisiko.FieldName = "Nettorisiko"
        Me.colNettorisiko.Name = "colNettorisiko"
        Me.colNettorisiko.Visible = True
        Me.colNettorisiko.VisibleIndex = 2
        Me.colNettorisiko.Width = 112
        '
        'colSichtbar
        '
        Me.colSichtbar.FieldName = "Sichtbar"
        Me.colSichtbar.Name = "colSichtbar"
        Me.colSichtbar.Width = 112
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 112
        '
        'colisBold
        '
        Me.colisBold.FieldName = "isBold"
        Me.colisBold.Name = "colisBold"
        Me.colisBold.Width = 112
        '
        'colNAVorhanden
        '
        Me.colNAVorhanden.FieldName = "NAVorhanden"
        Me.colNAVorhanden.Name = "colNAVorhanden"
        Me.colNAVorhanden.Width = 112
        '
        'colKontrolleVorhanden
        '
        Me.colKontrolleVorhanden.FieldName = "KontrolleVorhanden"
        Me.colKontrolleVorhanden.Name = "colKontrolleVorhanden"
        Me.colKontrolleVorhanden.Width = 112
        '
        'colNettoRisikoVorhanden
        '
        Me.colNettoRisikoVorhanden.Caption = "NettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.FieldName = "NettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.Name = "colNettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.Width = 112
        '
        'cplRefTCMSAHID
        '
        Me.cplRefTCMSAHID.Caption = "RefTCMSAHID"
        Me.cplRefTCMSAHID.FieldName = "RefTCMSAHID"
        Me.cplRefTCMSAHID.Name = "cplRefTCMSAHID"
        '
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "istFreigegeben"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Visible = True
        Me.colistFreigegeben.VisibleIndex = 10
        '
        'IxleRenDataSet4
        '
        Me.IxleRenDataSet4.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IxleRenDataSet3
        '
        Me.IxleRenDataSet3.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IxleRenDataSet2
        '
        Me.IxleRenDataSet2.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeViewIxleRenTableAdapter1
        '
        Me.TreeViewIxleRenTableAdapter1.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SkinBarSubItem1, Me.BarButtonItemOpen, Me.BarButtonItemKontrolle, Me.BarButtonItemEdit, Me.BarButtonItemRe, Me.BarButtonItemOpenHistorie})
        Me.BarManager1.MaxItemId = 18
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1496, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 876)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1496, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 876)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1496, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 876)
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Id = 10
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItemOpen
        '
        Me.BarButtonItemOpen.Caption = "Öffnen"
        Me.BarButtonItemOpen.Id = 12
        Me.BarButtonItemOpen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemOpen.Name = "BarButtonItemOpen"
        '
        'BarButtonItemKontrolle
        '
        Me.BarButtonItemKontrolle.Caption = "Kontrolle erfolgt"
        Me.BarButtonItemKontrolle.Id = 14
        Me.BarButtonItemKontrolle.ImageOptions.Image = CType(resources.GetObject("BarButtonItemKontrolle.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemKontrolle.Name = "BarButtonItemKontrolle"
        '
        'BarButtonItemEdit
        '
        Me.BarButtonItemEdit.Caption = "Ändern"
        Me.BarButtonItemEdit.Id = 15
        Me.BarButtonItemEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemEdit.Name = "BarButtonItemEdit"
        '
        'BarButtonItemRe
        '
        Me.BarButtonItemRe.Caption = "Wiedereinstellen"
        Me.BarButtonItemRe.Id = 16
        Me.BarButtonItemRe.ImageOptions.Image = CType(resources.GetObject("BarButtonItemRe.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemRe.Name = "BarButtonItemRe"
        '
        'BarButtonItemOpenHistorie
        '
        Me.BarButtonItemOpenHistorie.Caption = "Historie"
        Me.BarButtonItemOpenHistorie.Id = 17
        Me.BarButtonItemOpenHistorie.ImageOptions.Image = CType(resources.GetObject("BarButtonItemOpenHistorie.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemOpenHistorie.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemOpenHistorie.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemOpenHistorie.Name = "BarButtonItemOpenHistorie"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemKontrolle), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRe), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpenHistorie)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "edit_32x32.png")
        Me.ImageCollection2.Images.SetKeyName(1, "reset2_32x32.png")
        Me.ImageCollection2.Images.SetKeyName(2, "status_32x32.png")
        '
        'AnredeTableAdapter1
        '
        Me.AnredeTableAdapter1.ClearBeforeFill = True
        '
        'View_IxleRenTableAdapter1
        '
        Me.View_IxleRenTableAdapter1.ClearBeforeFill = True
        '
        'View_IxleRenTableAdapter2
        '
        Me.View_IxleRenTableAdapter2.ClearBeforeFill = True
        '
        'treeListBand3
        '
        Me.treeListBand3.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand3.AppearanceHeader.Options.UseFont = True
        Me.treeListBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.treeListBand3.Caption = "GARRIBEX Board"
        Me.treeListBand3.Columns.Add(Me.colReferenz)
        Me.treeListBand3.Columns.Add(Me.colTitel)
        Me.treeListBand3.Name = "treeListBand3"
        Me.treeListBand3.Width = 522
        '
        'treeListBand2
        '
        Me.treeListBand2.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand2.AppearanceHeader.Options.UseFont = True
        Me.treeListBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.treeListBand2.Bands.AddRange(New DevExpress.XtraTreeList.Columns.TreeListBand() {Me.treeListBand5, Me.treeListBand6, Me.treeListBand4})
        Me.treeListBand2.Caption = "Steuerung"
        Me.treeListBand2.Name = "treeListBand2"
        Me.treeListBand2.Width = 753
        '
        'treeListBand5
        '
        Me.treeListBand5.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.treeListBand5.AppearanceHeader.Options.UseFont = True
        Me.treeListBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand5.Caption = "Zweifelsfragen"
        Me.treeListBand5.Columns.Add(Me.colJa)
        Me.treeListBand5.Columns.Add(Me.colNein)
        Me.treeListBand5.Name = "treeListBand5"
        Me.treeListBand5.Width = 204
        '
        'treeListBand6
        '
        Me.treeListBand6.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.treeListBand6.AppearanceHeader.Options.UseFont = True
        Me.treeListBand6.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand6.Caption = "Pflichteinhaltung"
        Me.treeListBand6.Columns.Add(Me.colPflichteinhaltung_J)
        Me.treeListBand6.Columns.Add(Me.colPflichteinhaltung_N)
        Me.treeListBand6.Name = "treeListBand6"
        Me.treeListBand6.Width = 106
        '
        'treeListBand4
        '
        Me.treeListBand4.Columns.Add(Me.colNA)
        Me.treeListBand4.Columns.Add(Me.colStandam)
        Me.treeListBand4.Columns.Add(Me.colWiederaufnameam)
        Me.treeListBand4.Columns.Add(Me.colWiederaufnamedurch)
        Me.treeListBand4.Name = "treeListBand4"
        Me.treeListBand4.Width = 443
        '
        'treeListBand1
        '
        Me.treeListBand1.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand1.AppearanceHeader.Options.UseFont = True
        Me.treeListBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.treeListBand1.Caption = "Kontrolle"
        Me.treeListBand1.Columns.Add(Me.colKontrolleam)
        Me.treeListBand1.Columns.Add(Me.colKontrolledurch)
        Me.treeListBand1.Name = "treeListBand1"
        Me.treeListBand1.Width = 185
        '
        'UCIxleRen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCIxleRen"
        Me.Size = New System.Drawing.Size(1496, 876)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GARRIBEX As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colReferenz As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colTitel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNettorisiko As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNA As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colJa As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNein As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colStandam As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colWiederaufnameam As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colWiederaufnamedurch As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colKontrolleam As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colKontrolledurch As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSichtbar As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colisBold As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNAVorhanden As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colKontrolleVorhanden As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents IxleRenDataSet1 As IxleRen.IXLERENDataSet
    Friend WithEvents TreeViewIxleRenTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenTableAdapter
    Friend WithEvents colNettoRisikoVorhanden As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents BarButtonItemOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemKontrolle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cplRefTCMSAHID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents IxleRenDataSet2 As IxleRen.IXLERENDataSet
    Friend WithEvents AnredeTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.AnredeTableAdapter
    Friend WithEvents IxleRenDataSet3 As IxleRen.IXLERENDataSet
    Friend WithEvents View_IxleRenTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter
    Friend WithEvents IxleRenDataSet4 As IxleRen.IXLERENDataSet
    Friend WithEvents View_IxleRenTableAdapter2 As IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter
    Friend WithEvents colistFreigegeben As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItemOpenHistorie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPflichteinhaltung_J As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPflichteinhaltung_N As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand5 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand6 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
End Class
