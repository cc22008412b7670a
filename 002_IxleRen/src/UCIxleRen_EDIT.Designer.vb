<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCIxleRen_EDIT
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCIxleRen_EDIT))
        Me.GARRIBEX = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.colReferenz = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTitel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.colNA = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colJa = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNein = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colStandam = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colWiederaufnameam = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colWiederaufnamedurch = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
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
        Me.IxleRenDataSet5 = New IxleRen.IXLERENDataSet()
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
        Me.BarButtonItemVisibleRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemUnVisibleRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemDeleteRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAddRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItemAddHeader = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAddData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAddLine = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.AnredeTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.AnredeTableAdapter()
        Me.View_IxleRenTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter()
        Me.View_IxleRenTableAdapter2 = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter()
        Me.View_IxleRen_IndividuelTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRen_IndividuelTableAdapter()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colReferenz, Me.colTitel, Me.colNettorisiko, Me.colNA, Me.colJa, Me.colNein, Me.colStandam, Me.colWiederaufnameam, Me.colWiederaufnamedurch, Me.colKontrolleam, Me.colKontrolledurch, Me.colSichtbar, Me.colArbeitshilfeID, Me.colisBold, Me.colNAVorhanden, Me.colKontrolleVorhanden, Me.colNettoRisikoVorhanden, Me.cplRefTCMSAHID, Me.colistFreigegeben})
        Me.TreeList1.CustomizationFormBounds = New System.Drawing.Rectangle(1541, 427, 379, 320)
        Me.TreeList1.DataMember = "View_IxleRen_Individuel"
        Me.TreeList1.DataSource = Me.IxleRenDataSet5
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.FixedLineWidth = 1
        Me.TreeList1.HorzScrollStep = 4
        Me.TreeList1.Location = New System.Drawing.Point(0, 0)
        Me.TreeList1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TreeList1.MinWidth = 23
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsBehavior.ReadOnly = True
        Me.TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TreeList1.Size = New System.Drawing.Size(1827, 1052)
        Me.TreeList1.TabIndex = 0
        Me.TreeList1.TreeLevelWidth = 22
        '
        'treeListBand3
        '
        Me.treeListBand3.Columns.Add(Me.colReferenz)
        Me.treeListBand3.Columns.Add(Me.colTitel)
        Me.treeListBand3.MinWidth = 23
        Me.treeListBand3.Name = "treeListBand3"
        Me.treeListBand3.Width = 92
        '
        'colReferenz
        '
        Me.colReferenz.Caption = " "
        Me.colReferenz.FieldName = "Referenz"
        Me.colReferenz.MinWidth = 23
        Me.colReferenz.Name = "colReferenz"
        Me.colReferenz.Visible = True
        Me.colReferenz.VisibleIndex = 0
        Me.colReferenz.Width = 137
        '
        'colTitel
        '
        Me.colTitel.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colTitel.AppearanceHeader.Options.UseFont = True
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 23
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 1
        Me.colTitel.Width = 550
        '
        'treeListBand2
        '
        Me.treeListBand2.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.treeListBand2.AppearanceHeader.Options.UseFont = True
        Me.treeListBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.treeListBand2.Caption = "Steuerung"
        Me.treeListBand2.Columns.Add(Me.colNA)
        Me.treeListBand2.Columns.Add(Me.colJa)
        Me.treeListBand2.Columns.Add(Me.colNein)
        Me.treeListBand2.Columns.Add(Me.colStandam)
        Me.treeListBand2.Columns.Add(Me.colWiederaufnameam)
        Me.treeListBand2.Columns.Add(Me.colWiederaufnamedurch)
        Me.treeListBand2.MinWidth = 23
        Me.treeListBand2.Name = "treeListBand2"
        Me.treeListBand2.Width = 92
        '
        'colNA
        '
        Me.colNA.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colNA.AppearanceHeader.Options.UseFont = True
        Me.colNA.Caption = "n.a."
        Me.colNA.FieldName = "NA"
        Me.colNA.MinWidth = 23
        Me.colNA.Name = "colNA"
        Me.colNA.Visible = True
        Me.colNA.VisibleIndex = 2
        Me.colNA.Width = 137
        '
        'colJa
        '
        Me.colJa.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colJa.AppearanceHeader.Options.UseFont = True
        Me.colJa.Caption = "ja"
        Me.colJa.FieldName = "Ja"
        Me.colJa.MinWidth = 23
        Me.colJa.Name = "colJa"
        Me.colJa.Visible = True
        Me.colJa.VisibleIndex = 3
        Me.colJa.Width = 137
        '
        'colNein
        '
        Me.colNein.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colNein.AppearanceHeader.Options.UseFont = True
        Me.colNein.Caption = "nein"
        Me.colNein.FieldName = "Nein"
        Me.colNein.MinWidth = 23
        Me.colNein.Name = "colNein"
        Me.colNein.Visible = True
        Me.colNein.VisibleIndex = 4
        Me.colNein.Width = 137
        '
        'colStandam
        '
        Me.colStandam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colStandam.AppearanceHeader.Options.UseFont = True
        Me.colStandam.FieldName = "Stand am"
        Me.colStandam.MinWidth = 23
        Me.colStandam.Name = "colStandam"
        Me.colStandam.Visible = True
        Me.colStandam.VisibleIndex = 5
        Me.colStandam.Width = 137
        '
        'colWiederaufnameam
        '
        Me.colWiederaufnameam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnameam.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnameam.AppearanceHeader.Options.UseTextOptions = True
        Me.colWiederaufnameam.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colWiederaufnameam.Caption = "Wiederaufnahme am"
        Me.colWiederaufnameam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnameam.MinWidth = 23
        Me.colWiederaufnameam.Name = "colWiederaufnameam"
        Me.colWiederaufnameam.Visible = True
        Me.colWiederaufnameam.VisibleIndex = 6
        Me.colWiederaufnameam.Width = 137
        '
        'colWiederaufnamedurch
        '
        Me.colWiederaufnamedurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnamedurch.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnamedurch.Caption = "durch"
        Me.colWiederaufnamedurch.FieldName = "Wiederaufnahme durch"
        Me.colWiederaufnamedurch.MinWidth = 23
        Me.colWiederaufnamedurch.Name = "colWiederaufnamedurch"
        Me.colWiederaufnamedurch.Visible = True
        Me.colWiederaufnamedurch.VisibleIndex = 7
        Me.colWiederaufnamedurch.Width = 137
        '
        'treeListBand1
        '
        Me.treeListBand1.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.treeListBand1.AppearanceHeader.Options.UseFont = True
        Me.treeListBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.treeListBand1.Caption = "Kontrolle"
        Me.treeListBand1.Columns.Add(Me.colKontrolleam)
        Me.treeListBand1.Columns.Add(Me.colKontrolledurch)
        Me.treeListBand1.MinWidth = 23
        Me.treeListBand1.Name = "treeListBand1"
        Me.treeListBand1.Width = 92
        '
        'colKontrolleam
        '
        Me.colKontrolleam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolleam.AppearanceHeader.Options.UseFont = True
        Me.colKontrolleam.Caption = "am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.MinWidth = 23
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.VisibleIndex = 8
        Me.colKontrolleam.Width = 137
        '
        'colKontrolledurch
        '
        Me.colKontrolledurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolledurch.AppearanceHeader.Options.UseFont = True
        Me.colKontrolledurch.Caption = "durch"
        Me.colKontrolledurch.FieldName = "Kontrolle durch"
        Me.colKontrolledurch.MinWidth = 23
        Me.colKontrolledurch.Name = "colKontrolledurch"
        Me.colKontrolledurch.Visible = True
        Me.colKontrolledurch.VisibleIndex = 9
        Me.colKontrolledurch.Width = 137
        '
        'colNettorisiko
        '
        Me.colNettorisiko.FieldName = "Nettorisiko"
        Me.colNettorisiko.MinWidth = 23
        Me.colNettorisiko.Name = "colNettorisiko"
        Me.colNettorisiko.Visible = True
        Me.colNettorisiko.VisibleIndex = 2
        Me.colNettorisiko.Width = 137
        '
        'colSichtbar
        '
        Me.colSichtbar.FieldName = "Sichtbar"
        Me.colSichtbar.MinWidth = 23
        Me.colSichtbar.Name = "colSichtbar"
        Me.colSichtbar.Width = 137
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 23
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 137
        '
        'colisBold
        '
        Me.colisBold.FieldName = "isBold"
        Me.colisBold.MinWidth = 23
        Me.colisBold.Name = "colisBold"
        Me.colisBold.Width = 137
        '
        'colNAVorhanden
        '
        Me.colNAVorhanden.FieldName = "NAVorhanden"
        Me.colNAVorhanden.MinWidth = 23
        Me.colNAVorhanden.Name = "colNAVorhanden"
        Me.colNAVorhanden.Width = 137
        '
        'colKontrolleVorhanden
        '
        Me.colKontrolleVorhanden.FieldName = "KontrolleVorhanden"
        Me.colKontrolleVorhanden.MinWidth = 23
        Me.colKontrolleVorhanden.Name = "colKontrolleVorhanden"
        Me.colKontrolleVorhanden.Width = 137
        '
        'colNettoRisikoVorhanden
        '
        Me.colNettoRisikoVorhanden.Caption = "NettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.FieldName = "NettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.MinWidth = 23
        Me.colNettoRisikoVorhanden.Name = "colNettoRisikoVorhanden"
        Me.colNettoRisikoVorhanden.Width = 137
        '
        'cplRefTCMSAHID
        '
        Me.cplRefTCMSAHID.Caption = "RefTCMSAHID"
        Me.cplRefTCMSAHID.FieldName = "RefTCMSAHID"
        Me.cplRefTCMSAHID.MinWidth = 23
        Me.cplRefTCMSAHID.Name = "cplRefTCMSAHID"
        Me.cplRefTCMSAHID.Width = 92
        '
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "istFreigegeben"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.MinWidth = 23
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Width = 92
        '
        'IxleRenDataSet5
        '
        Me.IxleRenDataSet5.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SkinBarSubItem1, Me.BarButtonItemVisibleRow, Me.BarButtonItemUnVisibleRow, Me.BarButtonItemEdit, Me.BarButtonItemDeleteRow, Me.BarButtonItemAddRow, Me.BarSubItem1, Me.BarButtonItemAddHeader, Me.BarButtonItemAddData, Me.BarButtonItemAddLine})
        Me.BarManager1.MaxItemId = 22
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1827, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 1052)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1827, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 1052)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1827, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 1052)
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Id = 10
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItemVisibleRow
        '
        Me.BarButtonItemVisibleRow.Caption = "Punkt einblenden"
        Me.BarButtonItemVisibleRow.Id = 12
        Me.BarButtonItemVisibleRow.ImageOptions.Image = CType(resources.GetObject("BarButtonItemVisibleRow.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemVisibleRow.Name = "BarButtonItemVisibleRow"
        '
        'BarButtonItemUnVisibleRow
        '
        Me.BarButtonItemUnVisibleRow.Caption = "Punkt ausblenden"
        Me.BarButtonItemUnVisibleRow.Id = 14
        Me.BarButtonItemUnVisibleRow.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUnVisibleRow.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUnVisibleRow.Name = "BarButtonItemUnVisibleRow"
        '
        'BarButtonItemEdit
        '
        Me.BarButtonItemEdit.Caption = "Ändern"
        Me.BarButtonItemEdit.Id = 15
        Me.BarButtonItemEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemEdit.Name = "BarButtonItemEdit"
        '
        'BarButtonItemDeleteRow
        '
        Me.BarButtonItemDeleteRow.Caption = "Zeile löschen"
        Me.BarButtonItemDeleteRow.Id = 16
        Me.BarButtonItemDeleteRow.ImageOptions.Image = CType(resources.GetObject("BarButtonItemDeleteRow.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemDeleteRow.Name = "BarButtonItemDeleteRow"
        '
        'BarButtonItemAddRow
        '
        Me.BarButtonItemAddRow.Caption = "Datei" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BarButtonItemAddRow.Id = 17
        Me.BarButtonItemAddRow.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAddRow.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAddRow.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemAddRow.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemAddRow.Name = "BarButtonItemAddRow"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Zeile untergeordnet einfügen"
        Me.BarSubItem1.Id = 18
        Me.BarSubItem1.ImageOptions.Image = CType(resources.GetObject("BarSubItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItemAddHeader
        '
        Me.BarButtonItemAddHeader.Caption = "Überschrift"
        Me.BarButtonItemAddHeader.Id = 19
        Me.BarButtonItemAddHeader.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAddHeader.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAddHeader.Name = "BarButtonItemAddHeader"
        '
        'BarButtonItemAddData
        '
        Me.BarButtonItemAddData.Caption = "Datei"
        Me.BarButtonItemAddData.Id = 20
        Me.BarButtonItemAddData.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAddData.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAddData.Name = "BarButtonItemAddData"
        '
        'BarButtonItemAddLine
        '
        Me.BarButtonItemAddLine.Caption = "Zeile untergeordnet einfügen"
        Me.BarButtonItemAddLine.Id = 21
        Me.BarButtonItemAddLine.ImageOptions.Image = CType(resources.GetObject("BarButtonItemAddLine.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemAddLine.Name = "BarButtonItemAddLine"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemVisibleRow), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemUnVisibleRow), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemDeleteRow), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAddLine)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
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
        'View_IxleRen_IndividuelTableAdapter1
        '
        Me.View_IxleRen_IndividuelTableAdapter1.ClearBeforeFill = True
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "cancel_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(1, "apply_32x32.png")
        '
        'UCIxleRen_EDIT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "UCIxleRen_EDIT"
        Me.Size = New System.Drawing.Size(1827, 1052)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents BarButtonItemVisibleRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemUnVisibleRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemDeleteRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cplRefTCMSAHID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents IxleRenDataSet2 As IxleRen.IXLERENDataSet
    Friend WithEvents AnredeTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.AnredeTableAdapter
    Friend WithEvents IxleRenDataSet3 As IxleRen.IXLERENDataSet
    Friend WithEvents View_IxleRenTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter
    Friend WithEvents IxleRenDataSet4 As IxleRen.IXLERENDataSet
    Friend WithEvents View_IxleRenTableAdapter2 As IxleRen.IXLERENDataSetTableAdapters.View_IxleRenTableAdapter
    Friend WithEvents colistFreigegeben As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItemAddRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents IxleRenDataSet5 As IxleRen.IXLERENDataSet
    Friend WithEvents View_IxleRen_IndividuelTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.View_IxleRen_IndividuelTableAdapter
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemAddHeader As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAddData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItemAddLine As DevExpress.XtraBars.BarButtonItem
End Class
