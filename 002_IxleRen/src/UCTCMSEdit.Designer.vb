<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCTCMSEdit
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCTCMSEdit))
        Me.TreeListGARRIBEXEdit = New DevExpress.XtraTreeList.TreeList()
        Me.colHandbuch_Id = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTitel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTooltip = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colListimageUrl = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colJahr = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistSichtbar = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistSchreibgeschuetzt = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Dateiname = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Wiederauflage = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Tage = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Kommentar = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.VersionUp = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.VersionLo = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Version = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colKONTROLLE = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colBEARBEITER = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Prozess = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArt = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.IxleRenDataSet2 = New IxleRen.IXLERENDataSet()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.QSSONLINEDataSet = New IxleRen.IXLERENDataSet()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemNewFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRowEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLöschen = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarButtonItemUNVISIBLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVISIBLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemNewFile = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItemOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVorlageNeu = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemBearbeitenAP = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExp = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.TableAdapterManager2 = New IxleRen.IXLERENDataSetTableAdapters.TableAdapterManager()
        Me.View_TreeviewTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_TreeviewTableAdapter()
        Me.View_TreeviewTableAdapter2 = New IxleRen.IXLERENDataSetTableAdapters.View_TreeviewTableAdapter()
        CType(Me.TreeListGARRIBEXEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSSONLINEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeListGARRIBEXEdit
        '
        Me.TreeListGARRIBEXEdit.AllowDrop = True
        Me.TreeListGARRIBEXEdit.Appearance.Caption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListGARRIBEXEdit.Appearance.Caption.Options.UseFont = True
        Me.TreeListGARRIBEXEdit.Appearance.Row.Font = New System.Drawing.Font("Verdana", 11.0!)
        Me.TreeListGARRIBEXEdit.Appearance.Row.Options.UseFont = True
        Me.TreeListGARRIBEXEdit.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colHandbuch_Id, Me.colTitel, Me.colTooltip, Me.colListimageUrl, Me.colJahr, Me.colistSichtbar, Me.colistSchreibgeschuetzt, Me.Dateiname, Me.Wiederauflage, Me.Tage, Me.Kommentar, Me.VersionUp, Me.VersionLo, Me.Version, Me.colArbeitshilfeID, Me.colKONTROLLE, Me.colBEARBEITER, Me.Prozess, Me.colArt})
        Me.TreeListGARRIBEXEdit.DataMember = "View_Treeview"
        Me.TreeListGARRIBEXEdit.DataSource = Me.IxleRenDataSet2
        Me.TreeListGARRIBEXEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeListGARRIBEXEdit.FixedLineWidth = 1
        Me.TreeListGARRIBEXEdit.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListGARRIBEXEdit.HorzScrollStep = 2
        Me.TreeListGARRIBEXEdit.Location = New System.Drawing.Point(0, 0)
        Me.TreeListGARRIBEXEdit.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.TreeListGARRIBEXEdit.MinWidth = 16
        Me.TreeListGARRIBEXEdit.Name = "TreeListGARRIBEXEdit"
        Me.TreeListGARRIBEXEdit.OptionsBehavior.Editable = False
        Me.TreeListGARRIBEXEdit.OptionsBehavior.ReadOnly = True
        Me.TreeListGARRIBEXEdit.OptionsCustomization.AllowSort = False
        Me.TreeListGARRIBEXEdit.OptionsDragAndDrop.DragNodesMode = DevExpress.XtraTreeList.DragNodesMode.Multiple
        Me.TreeListGARRIBEXEdit.OptionsDragAndDrop.DropNodesMode = DevExpress.XtraTreeList.DropNodesMode.Advanced
        Me.TreeListGARRIBEXEdit.OptionsMenu.EnableColumnMenu = False
        Me.TreeListGARRIBEXEdit.OptionsMenu.EnableFooterMenu = False
        Me.TreeListGARRIBEXEdit.OptionsMenu.EnableNodeMenu = False
        Me.TreeListGARRIBEXEdit.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TreeListGARRIBEXEdit.OptionsSelection.MultiSelect = True
        Me.TreeListGARRIBEXEdit.Size = New System.Drawing.Size(762, 517)
        Me.TreeListGARRIBEXEdit.StateImageList = Me.ImageCollection1
        Me.TreeListGARRIBEXEdit.TabIndex = 0
        Me.TreeListGARRIBEXEdit.TreeLevelWidth = 12
        '
        'colHandbuch_Id
        '
        Me.colHandbuch_Id.FieldName = "Handbuch_Id"
        Me.colHandbuch_Id.MinWidth = 16
        Me.colHandbuch_Id.Name = "colHandbuch_Id"
        Me.colHandbuch_Id.Width = 50
        '
        'colTitel
        '
        Me.colTitel.Caption = "Titel"
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 16
        Me.colTitel.Name = "colTitel"
        Me.colTitel.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.colTitel.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 0
        Me.colTitel.Width = 50
        '
        'colTooltip
        '
        Me.colTooltip.FieldName = "Tooltip"
        Me.colTooltip.MinWidth = 16
        Me.colTooltip.Name = "colTooltip"
        Me.colTooltip.Width = 50
        '
        'colListimageUrl
        '
        Me.colListimageUrl.FieldName = "ListimageUrl"
        Me.colListimageUrl.MinWidth = 16
        Me.colListimageUrl.Name = "colListimageUrl"
        Me.colListimageUrl.Width = 50
        '
        'colJahr
        '
        Me.colJahr.FieldName = "Jahr"
        Me.colJahr.MinWidth = 16
        Me.colJahr.Name = "colJahr"
        Me.colJahr.Width = 50
        '
        'colistSichtbar
        '
        Me.colistSichtbar.FieldName = "istSichtbar"
        Me.colistSichtbar.MinWidth = 16
        Me.colistSichtbar.Name = "colistSichtbar"
        Me.colistSichtbar.Width = 50
        '
        'colistSchreibgeschuetzt
        '
        Me.colistSchreibgeschuetzt.FieldName = "istSchreibgeschuetzt"
        Me.colistSchreibgeschuetzt.MinWidth = 16
        Me.colistSchreibgeschuetzt.Name = "colistSchreibgeschuetzt"
        Me.colistSchreibgeschuetzt.Width = 50
        '
        'Dateiname
        '
        Me.Dateiname.Caption = "Dateiname"
        Me.Dateiname.FieldName = "Dateiname"
        Me.Dateiname.MinWidth = 16
        Me.Dateiname.Name = "Dateiname"
        Me.Dateiname.Visible = True
        Me.Dateiname.VisibleIndex = 1
        Me.Dateiname.Width = 50
        '
        'Wiederauflage
        '
        Me.Wiederauflage.Caption = "Wiederauflage"
        Me.Wiederauflage.FieldName = "WiederauflageVerpflichtend"
        Me.Wiederauflage.MinWidth = 16
        Me.Wiederauflage.Name = "Wiederauflage"
        Me.Wiederauflage.Width = 50
        '
        'Tage
        '
        Me.Tage.Caption = "Monate"
        Me.Tage.FieldName = "WiederauflageTage"
        Me.Tage.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tage.MinWidth = 16
        Me.Tage.Name = "Tage"
        Me.Tage.Width = 50
        '
        'Kommentar
        '
        Me.Kommentar.Caption = "Kommentar"
        Me.Kommentar.FieldName = "Kommentar"
        Me.Kommentar.MinWidth = 16
        Me.Kommentar.Name = "Kommentar"
        Me.Kommentar.Visible = True
        Me.Kommentar.VisibleIndex = 2
        Me.Kommentar.Width = 50
        '
        'VersionUp
        '
        Me.VersionUp.Caption = "VersionUp"
        Me.VersionUp.FieldName = "VersionUp"
        Me.VersionUp.MinWidth = 16
        Me.VersionUp.Name = "VersionUp"
        Me.VersionUp.Width = 50
        '
        'VersionLo
        '
        Me.VersionLo.Caption = "VersionLo"
        Me.VersionLo.FieldName = "VersionLo"
        Me.VersionLo.MinWidth = 16
        Me.VersionLo.Name = "VersionLo"
        Me.VersionLo.Width = 50
        '
        'Version
        '
        Me.Version.Caption = "Version"
        Me.Version.FieldName = "Version"
        Me.Version.MinWidth = 16
        Me.Version.Name = "Version"
        Me.Version.Visible = True
        Me.Version.VisibleIndex = 3
        Me.Version.Width = 50
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 16
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 50
        '
        'colKONTROLLE
        '
        Me.colKONTROLLE.Caption = "Kontrolleur"
        Me.colKONTROLLE.FieldName = "KONTROLLE"
        Me.colKONTROLLE.MinWidth = 16
        Me.colKONTROLLE.Name = "colKONTROLLE"
        Me.colKONTROLLE.Visible = True
        Me.colKONTROLLE.VisibleIndex = 5
        Me.colKONTROLLE.Width = 41
        '
        'colBEARBEITER
        '
        Me.colBEARBEITER.Caption = "Bearbeiter"
        Me.colBEARBEITER.FieldName = "BEARBEITER"
        Me.colBEARBEITER.MinWidth = 16
        Me.colBEARBEITER.Name = "colBEARBEITER"
        Me.colBEARBEITER.Visible = True
        Me.colBEARBEITER.VisibleIndex = 4
        Me.colBEARBEITER.Width = 41
        '
        'Prozess
        '
        Me.Prozess.Caption = "Prozess"
        Me.Prozess.FieldName = "Prozess"
        Me.Prozess.MinWidth = 16
        Me.Prozess.Name = "Prozess"
        Me.Prozess.Width = 41
        '
        'colArt
        '
        Me.colArt.Caption = "Art"
        Me.colArt.FieldName = "Art"
        Me.colArt.MinWidth = 16
        Me.colArt.Name = "colArt"
        Me.colArt.Width = 41
        '
        'IxleRenDataSet2
        '
        Me.IxleRenDataSet2.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "open_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(1, "open_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(2, "word-icon-png-3999-32px.png")
        Me.ImageCollection1.Images.SetKeyName(3, "word-icon-png-3999-32px_neu.png")
        Me.ImageCollection1.Images.SetKeyName(4, "excel-icon-png-3999-32px.png")
        Me.ImageCollection1.Images.SetKeyName(5, "ppoint-rot-48.png")
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QSSONLINEDataSet
        '
        Me.QSSONLINEDataSet.DataSetName = "QSSONLINEDataSet"
        Me.QSSONLINEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemNewFolder, Me.BarButtonItemRowEdit, Me.BarButtonItemLöschen, Me.SkinBarSubItem1, Me.BarButtonItemUNVISIBLE, Me.BarButtonItemVISIBLE, Me.BarButtonItemNewFile, Me.BarButtonItemExport, Me.BarSubItem1, Me.BarSubItem2, Me.BarCheckItem1, Me.BarButtonItemOpen, Me.BarButtonItemVorlageNeu, Me.BarButtonItemBearbeitenAP, Me.BarButtonItemExp, Me.BarSubItem3, Me.BarButtonItem4})
        Me.BarManager1.MaxItemId = 27
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.barDockControlTop.Size = New System.Drawing.Size(762, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 517)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.barDockControlBottom.Size = New System.Drawing.Size(762, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 517)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(762, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 517)
        '
        'BarButtonItemNewFolder
        '
        Me.BarButtonItemNewFolder.Caption = "Neu (Ordner)"
        Me.BarButtonItemNewFolder.Id = 1
        Me.BarButtonItemNewFolder.ImageOptions.Image = CType(resources.GetObject("BarButtonItemNewFolder.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemNewFolder.Name = "BarButtonItemNewFolder"
        Me.BarButtonItemNewFolder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemRowEdit
        '
        Me.BarButtonItemRowEdit.Caption = "Zeile bearbeiten"
        Me.BarButtonItemRowEdit.Id = 2
        Me.BarButtonItemRowEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemRowEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemRowEdit.Name = "BarButtonItemRowEdit"
        Me.BarButtonItemRowEdit.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemLöschen
        '
        Me.BarButtonItemLöschen.Caption = "Löschen"
        Me.BarButtonItemLöschen.Id = 3
        Me.BarButtonItemLöschen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemLöschen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemLöschen.Name = "BarButtonItemLöschen"
        Me.BarButtonItemLöschen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Id = 10
        Me.SkinBarSubItem1.ImageOptions.Image = CType(resources.GetObject("SkinBarSubItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItemUNVISIBLE
        '
        Me.BarButtonItemUNVISIBLE.Caption = "Inaktiv"
        Me.BarButtonItemUNVISIBLE.Id = 11
        Me.BarButtonItemUNVISIBLE.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUNVISIBLE.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUNVISIBLE.Name = "BarButtonItemUNVISIBLE"
        '
        'BarButtonItemVISIBLE
        '
        Me.BarButtonItemVISIBLE.Caption = "Aktiv"
        Me.BarButtonItemVISIBLE.Id = 12
        Me.BarButtonItemVISIBLE.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVISIBLE.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVISIBLE.Name = "BarButtonItemVISIBLE"
        '
        'BarButtonItemNewFile
        '
        Me.BarButtonItemNewFile.Caption = "Neu (Datei)"
        Me.BarButtonItemNewFile.Id = 13
        Me.BarButtonItemNewFile.ImageOptions.Image = CType(resources.GetObject("BarButtonItemNewFile.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemNewFile.Name = "BarButtonItemNewFile"
        Me.BarButtonItemNewFile.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemExport
        '
        Me.BarButtonItemExport.Caption = "Export GARRIBEX"
        Me.BarButtonItemExport.Id = 14
        Me.BarButtonItemExport.ImageOptions.Image = CType(resources.GetObject("BarButtonItemExport.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemExport.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemExport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemExport.Name = "BarButtonItemExport"
        Me.BarButtonItemExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Kontrolle zuweisen an:"
        Me.BarSubItem1.Id = 15
        Me.BarSubItem1.ImageOptions.Image = CType(resources.GetObject("BarSubItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Bearbeitung zuweisen an:"
        Me.BarSubItem2.Id = 16
        Me.BarSubItem2.ImageOptions.Image = CType(resources.GetObject("BarSubItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 17
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarButtonItemOpen
        '
        Me.BarButtonItemOpen.Caption = "Öffnen"
        Me.BarButtonItemOpen.Id = 18
        Me.BarButtonItemOpen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemOpen.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemOpen.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemOpen.Name = "BarButtonItemOpen"
        Me.BarButtonItemOpen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemVorlageNeu
        '
        Me.BarButtonItemVorlageNeu.Caption = "Neu aus Vorlage (Datei)"
        Me.BarButtonItemVorlageNeu.Id = 19
        Me.BarButtonItemVorlageNeu.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVorlageNeu.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVorlageNeu.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemVorlageNeu.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemVorlageNeu.Name = "BarButtonItemVorlageNeu"
        Me.BarButtonItemVorlageNeu.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemBearbeitenAP
        '
        Me.BarButtonItemBearbeitenAP.Caption = "Datei bearbeiten"
        Me.BarButtonItemBearbeitenAP.Id = 20
        Me.BarButtonItemBearbeitenAP.ImageOptions.Image = CType(resources.GetObject("BarButtonItemBearbeitenAP.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemBearbeitenAP.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemBearbeitenAP.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemBearbeitenAP.Name = "BarButtonItemBearbeitenAP"
        Me.BarButtonItemBearbeitenAP.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemExp
        '
        Me.BarButtonItemExp.Caption = "Export AP"
        Me.BarButtonItemExp.Id = 21
        Me.BarButtonItemExp.ImageOptions.Image = CType(resources.GetObject("BarButtonItemExp.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemExp.Name = "BarButtonItemExp"
        Me.BarButtonItemExp.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Intervall wiederaufnahme"
        Me.BarSubItem3.Id = 22
        Me.BarSubItem3.ImageOptions.Image = CType(resources.GetObject("BarSubItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Import AP"
        Me.BarButtonItem4.Id = 26
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRowEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemBearbeitenAP), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemLöschen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemNewFolder), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemNewFile), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemVorlageNeu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemUNVISIBLE), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemVISIBLE), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExp), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "cancel_32x32.png")
        Me.ImageCollection2.Images.SetKeyName(1, "apply_32x32.png")
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.AnredeTableAdapter = Nothing
        Me.TableAdapterManager2.Arbeitshilfen_AblageTableAdapter = Nothing
        Me.TableAdapterManager2.ArbeitshilfenTableAdapter = Nothing
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.TreeViewIxleRenAnlageBTableAdapter = Nothing
        Me.TableAdapterManager2.TreeViewIxleRenTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = IxleRen.IXLERENDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.UserProfileTableAdapter = Nothing
        '
        'View_TreeviewTableAdapter1
        '
        Me.View_TreeviewTableAdapter1.ClearBeforeFill = True
        '
        'View_TreeviewTableAdapter2
        '
        Me.View_TreeviewTableAdapter2.ClearBeforeFill = True
        '
        'UCTCMSEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TreeListGARRIBEXEdit)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Name = "UCTCMSEdit"
        Me.Size = New System.Drawing.Size(762, 517)
        CType(Me.TreeListGARRIBEXEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSSONLINEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TreeListGARRIBEXEdit As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colTitel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHandbuch_Id As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colTooltip As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colListimageUrl As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colJahr As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colistSichtbar As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colistSchreibgeschuetzt As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents QSSONLINEDataSet As IXLERENDataSet
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemNewFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRowEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLöschen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItemUNVISIBLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVISIBLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemNewFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TableAdapterManager1 As IXLERENDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager2 As IXLERENDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents IxleRenDataSet2 As IXLERENDataSet
    Friend WithEvents View_TreeviewTableAdapter1 As IXLERENDataSetTableAdapters.View_TreeviewTableAdapter
    Friend WithEvents Kommentar As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Wiederauflage As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Tage As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Dateiname As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents VersionUp As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents VersionLo As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Version As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItemExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colKONTROLLE As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colBEARBEITER As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents View_TreeviewTableAdapter2 As IXLERENDataSetTableAdapters.View_TreeviewTableAdapter
    Friend WithEvents Prozess As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItemOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colArt As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItemVorlageNeu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemBearbeitenAP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
End Class
