<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCArbeitshilfeZuordnen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCArbeitshilfeZuordnen))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TreeListGARRIBEXEdit = New DevExpress.XtraTreeList.TreeList()
        Me.colTitel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHandbuch_Id = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTooltip = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colListimageUrl = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colJahr = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistSichtbar = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistSchreibgeschuetzt = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVorname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNachname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkuerzel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPassGeandertAm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collastlogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAbteilung = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IXLERENDataSet = New IxleRen.IXLERENDataSet()
        Me.ViewArbeitshilfenUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.View_ArbeitshilfenUserTableAdapter = New IxleRen.IXLERENDataSetTableAdapters.View_ArbeitshilfenUserTableAdapter()
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemNewFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemBearbeiten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLöschen = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarButtonItemUNVISIBLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemVISIBLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemNewFile = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TreeListGARRIBEXEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewArbeitshilfenUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TreeListGARRIBEXEdit)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2222, 272, 975, 600)
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1751, 817)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TreeListGARRIBEXEdit
        '
        Me.TreeListGARRIBEXEdit.AllowDrop = True
        Me.TreeListGARRIBEXEdit.Appearance.Caption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListGARRIBEXEdit.Appearance.Caption.Options.UseFont = True
        Me.TreeListGARRIBEXEdit.Appearance.Row.Font = New System.Drawing.Font("Verdana", 11.0!)
        Me.TreeListGARRIBEXEdit.Appearance.Row.Options.UseFont = True
        Me.TreeListGARRIBEXEdit.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colTitel, Me.colHandbuch_Id, Me.colTooltip, Me.colListimageUrl, Me.colJahr, Me.colistSichtbar, Me.colistSchreibgeschuetzt, Me.colArbeitshilfeID})
        Me.TreeListGARRIBEXEdit.DataMember = "View_ArbeitshilfenUser"
        Me.TreeListGARRIBEXEdit.DataSource = Me.IxleRenDataSet1
        Me.TreeListGARRIBEXEdit.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListGARRIBEXEdit.HorzScrollStep = 4
        Me.TreeListGARRIBEXEdit.Location = New System.Drawing.Point(816, 32)
        Me.TreeListGARRIBEXEdit.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TreeListGARRIBEXEdit.MinWidth = 24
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
        Me.TreeListGARRIBEXEdit.Size = New System.Drawing.Size(921, 771)
        Me.TreeListGARRIBEXEdit.StateImageList = Me.ImageCollection1
        Me.TreeListGARRIBEXEdit.TabIndex = 15
        Me.TreeListGARRIBEXEdit.TreeLevelWidth = 22
        '
        'colTitel
        '
        Me.colTitel.Caption = "Titel"
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 24
        Me.colTitel.Name = "colTitel"
        Me.colTitel.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.colTitel.SortOrder = System.Windows.Forms.SortOrder.Descending
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 0
        Me.colTitel.Width = 92
        '
        'colHandbuch_Id
        '
        Me.colHandbuch_Id.FieldName = "Handbuch_Id"
        Me.colHandbuch_Id.MinWidth = 24
        Me.colHandbuch_Id.Name = "colHandbuch_Id"
        Me.colHandbuch_Id.Width = 92
        '
        'colTooltip
        '
        Me.colTooltip.FieldName = "Tooltip"
        Me.colTooltip.MinWidth = 24
        Me.colTooltip.Name = "colTooltip"
        Me.colTooltip.Width = 92
        '
        'colListimageUrl
        '
        Me.colListimageUrl.FieldName = "ListimageUrl"
        Me.colListimageUrl.MinWidth = 24
        Me.colListimageUrl.Name = "colListimageUrl"
        Me.colListimageUrl.Width = 92
        '
        'colJahr
        '
        Me.colJahr.FieldName = "Jahr"
        Me.colJahr.MinWidth = 24
        Me.colJahr.Name = "colJahr"
        Me.colJahr.Width = 92
        '
        'colistSichtbar
        '
        Me.colistSichtbar.FieldName = "istSichtbar"
        Me.colistSichtbar.MinWidth = 24
        Me.colistSichtbar.Name = "colistSichtbar"
        Me.colistSichtbar.Width = 92
        '
        'colistSchreibgeschuetzt
        '
        Me.colistSchreibgeschuetzt.FieldName = "istSchreibgeschuetzt"
        Me.colistSchreibgeschuetzt.MinWidth = 24
        Me.colistSchreibgeschuetzt.Name = "colistSchreibgeschuetzt"
        Me.colistSchreibgeschuetzt.Width = 92
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 24
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 92
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'GridControl1
        '
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridControl1.Location = New System.Drawing.Point(14, 32)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.GridControl1.Size = New System.Drawing.Size(776, 771)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colVorname, Me.colNachname, Me.colkuerzel, Me.colEmail, Me.colPassGeandertAm, Me.collastlogin, Me.colAbteilung, Me.colKommentar})
        Me.GridView1.DetailHeight = 420
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.MinWidth = 37
        Me.colId.Name = "colId"
        Me.colId.Width = 137
        '
        'colVorname
        '
        Me.colVorname.FieldName = "Vorname"
        Me.colVorname.MinWidth = 37
        Me.colVorname.Name = "colVorname"
        Me.colVorname.Visible = True
        Me.colVorname.VisibleIndex = 0
        Me.colVorname.Width = 137
        '
        'colNachname
        '
        Me.colNachname.FieldName = "Nachname"
        Me.colNachname.MinWidth = 37
        Me.colNachname.Name = "colNachname"
        Me.colNachname.Visible = True
        Me.colNachname.VisibleIndex = 1
        Me.colNachname.Width = 137
        '
        'colkuerzel
        '
        Me.colkuerzel.Caption = "Kürzel"
        Me.colkuerzel.FieldName = "kuerzel"
        Me.colkuerzel.MinWidth = 37
        Me.colkuerzel.Name = "colkuerzel"
        Me.colkuerzel.Visible = True
        Me.colkuerzel.VisibleIndex = 2
        Me.colkuerzel.Width = 137
        '
        'colEmail
        '
        Me.colEmail.Caption = "E-Mail"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.MinWidth = 37
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 3
        Me.colEmail.Width = 137
        '
        'colPassGeandertAm
        '
        Me.colPassGeandertAm.Caption = "Passwort geändert am"
        Me.colPassGeandertAm.FieldName = "PassGeandertAm"
        Me.colPassGeandertAm.MinWidth = 37
        Me.colPassGeandertAm.Name = "colPassGeandertAm"
        Me.colPassGeandertAm.Width = 137
        '
        'collastlogin
        '
        Me.collastlogin.Caption = "Letztmalig angemeldet"
        Me.collastlogin.FieldName = "lastlogin"
        Me.collastlogin.MinWidth = 37
        Me.collastlogin.Name = "collastlogin"
        Me.collastlogin.Width = 137
        '
        'colAbteilung
        '
        Me.colAbteilung.Caption = "Abteilung"
        Me.colAbteilung.FieldName = "Abteilung"
        Me.colAbteilung.MinWidth = 37
        Me.colAbteilung.Name = "colAbteilung"
        Me.colAbteilung.Visible = True
        Me.colAbteilung.VisibleIndex = 4
        Me.colAbteilung.Width = 137
        '
        'colKommentar
        '
        Me.colKommentar.Caption = "Kommentar"
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.MinWidth = 37
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 5
        Me.colKommentar.Width = 137
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1751, 817)
        Me.Root.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(780, 18)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(22, 775)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(1727, 18)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(1727, 18)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1727, 18)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 18)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(780, 775)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.TreeListGARRIBEXEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(802, 18)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(925, 775)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewArbeitshilfenUserBindingSource
        '
        Me.ViewArbeitshilfenUserBindingSource.DataMember = "View_ArbeitshilfenUser"
        Me.ViewArbeitshilfenUserBindingSource.DataSource = Me.IXLERENDataSet
        '
        'View_ArbeitshilfenUserTableAdapter
        '
        Me.View_ArbeitshilfenUserTableAdapter.ClearBeforeFill = True
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "cancel_32x32.png")
        Me.ImageCollection2.Images.SetKeyName(1, "apply_32x32.png")
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemNewFolder, Me.BarButtonItemBearbeiten, Me.BarButtonItemLöschen, Me.SkinBarSubItem1, Me.BarButtonItemUNVISIBLE, Me.BarButtonItemVISIBLE, Me.BarButtonItemNewFile})
        Me.BarManager1.MaxItemId = 14
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1751, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 817)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1751, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 817)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1751, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 817)
        '
        'BarButtonItemNewFolder
        '
        Me.BarButtonItemNewFolder.Caption = "Neu (Ordner)"
        Me.BarButtonItemNewFolder.Id = 1
        Me.BarButtonItemNewFolder.ImageOptions.Image = CType(resources.GetObject("BarButtonItemNewFolder.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemNewFolder.Name = "BarButtonItemNewFolder"
        '
        'BarButtonItemBearbeiten
        '
        Me.BarButtonItemBearbeiten.Caption = "Bearbeiten"
        Me.BarButtonItemBearbeiten.Id = 2
        Me.BarButtonItemBearbeiten.ImageOptions.Image = CType(resources.GetObject("BarButtonItemBearbeiten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemBearbeiten.Name = "BarButtonItemBearbeiten"
        '
        'BarButtonItemLöschen
        '
        Me.BarButtonItemLöschen.Caption = "Löschen"
        Me.BarButtonItemLöschen.Id = 3
        Me.BarButtonItemLöschen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemLöschen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemLöschen.Name = "BarButtonItemLöschen"
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Id = 10
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItemUNVISIBLE
        '
        Me.BarButtonItemUNVISIBLE.Caption = "Unsichtbar"
        Me.BarButtonItemUNVISIBLE.Id = 11
        Me.BarButtonItemUNVISIBLE.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUNVISIBLE.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUNVISIBLE.Name = "BarButtonItemUNVISIBLE"
        '
        'BarButtonItemVISIBLE
        '
        Me.BarButtonItemVISIBLE.Caption = "Sichtbar"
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
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemUNVISIBLE), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemVISIBLE)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'UCArbeitshilfeZuordnen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "UCArbeitshilfeZuordnen"
        Me.Size = New System.Drawing.Size(1751, 817)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TreeListGARRIBEXEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewArbeitshilfenUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVorname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNachname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkuerzel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPassGeandertAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collastlogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAbteilung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TreeListGARRIBEXEdit As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colTitel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHandbuch_Id As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colTooltip As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colListimageUrl As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colJahr As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colistSichtbar As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colistSchreibgeschuetzt As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IXLERENDataSet As IxleRen.IXLERENDataSet
    Friend WithEvents ViewArbeitshilfenUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents View_ArbeitshilfenUserTableAdapter As IxleRen.IXLERENDataSetTableAdapters.View_ArbeitshilfenUserTableAdapter
    Friend WithEvents IxleRenDataSet1 As IxleRen.IXLERENDataSet
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemNewFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemBearbeiten As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLöschen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents BarButtonItemUNVISIBLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVISIBLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemNewFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
