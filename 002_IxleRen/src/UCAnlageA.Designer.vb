<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCAnlageA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCAnlageA))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferenz = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTitel = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSichtbar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colAufgabenerfüllungIntern = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAufgabenerfüllungExtern = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAufgabenerfüllungExternName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colStandam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colWiederaufnahmeam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colWiederaufnahmedurch = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colKontrolleam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colKontrolledurch = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colhatCBExtern = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TreeViewIxleRenAnlageABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet = New IxleRen.IXLERENDataSet()
        Me.TreeViewIxleRenAnlageATableAdapter = New IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageATableAdapter()
        Me.TreeViewIxleRenAnlageATableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageATableAdapter()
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
        Me.BarButtonItemKenntnisnahme = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeViewIxleRenAnlageABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "TreeViewIxleRenAnlageA"
        Me.GridControl1.DataSource = Me.IxleRenDataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1553, 890)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand3, Me.gridBand2, Me.gridBand4})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colID, Me.colReferenz, Me.colTitel, Me.colAufgabenerfüllungIntern, Me.colAufgabenerfüllungExtern, Me.colAufgabenerfüllungExternName, Me.colStandam, Me.colWiederaufnahmeam, Me.colWiederaufnahmedurch, Me.colSichtbar, Me.colArbeitshilfeID, Me.colKontrolleam, Me.colKontrolledurch, Me.colhatCBExtern})
        Me.BandedGridView1.DetailHeight = 420
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colReferenz, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.colID)
        Me.GridBand1.Columns.Add(Me.colReferenz)
        Me.GridBand1.Columns.Add(Me.colTitel)
        Me.GridBand1.Columns.Add(Me.colSichtbar)
        Me.GridBand1.Columns.Add(Me.colArbeitshilfeID)
        Me.GridBand1.MinWidth = 40
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 806
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.MinWidth = 122
        Me.colID.Name = "colID"
        Me.colID.Width = 403
        '
        'colReferenz
        '
        Me.colReferenz.Caption = " "
        Me.colReferenz.FieldName = "Referenz"
        Me.colReferenz.MinWidth = 122
        Me.colReferenz.Name = "colReferenz"
        Me.colReferenz.Visible = True
        Me.colReferenz.Width = 403
        '
        'colTitel
        '
        Me.colTitel.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colTitel.AppearanceHeader.Options.UseFont = True
        Me.colTitel.Caption = " "
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 122
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.Width = 403
        '
        'colSichtbar
        '
        Me.colSichtbar.FieldName = "Sichtbar"
        Me.colSichtbar.MinWidth = 122
        Me.colSichtbar.Name = "colSichtbar"
        Me.colSichtbar.Width = 403
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 122
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 430
        '
        'gridBand3
        '
        Me.gridBand3.Columns.Add(Me.colAufgabenerfüllungIntern)
        Me.gridBand3.Columns.Add(Me.colAufgabenerfüllungExtern)
        Me.gridBand3.Columns.Add(Me.colAufgabenerfüllungExternName)
        Me.gridBand3.MinWidth = 12
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 1
        Me.gridBand3.Width = 1209
        '
        'colAufgabenerfüllungIntern
        '
        Me.colAufgabenerfüllungIntern.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colAufgabenerfüllungIntern.AppearanceHeader.Options.UseFont = True
        Me.colAufgabenerfüllungIntern.AppearanceHeader.Options.UseTextOptions = True
        Me.colAufgabenerfüllungIntern.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAufgabenerfüllungIntern.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colAufgabenerfüllungIntern.Caption = "Aufgabenerfüllung durch Unternehmen und bei Bedarf durch externe Dritte"
        Me.colAufgabenerfüllungIntern.FieldName = "AufgabenerfüllungIntern"
        Me.colAufgabenerfüllungIntern.MinWidth = 122
        Me.colAufgabenerfüllungIntern.Name = "colAufgabenerfüllungIntern"
        Me.colAufgabenerfüllungIntern.Visible = True
        Me.colAufgabenerfüllungIntern.Width = 403
        '
        'colAufgabenerfüllungExtern
        '
        Me.colAufgabenerfüllungExtern.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colAufgabenerfüllungExtern.AppearanceHeader.Options.UseFont = True
        Me.colAufgabenerfüllungExtern.AppearanceHeader.Options.UseTextOptions = True
        Me.colAufgabenerfüllungExtern.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAufgabenerfüllungExtern.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colAufgabenerfüllungExtern.Caption = "ausschließlich durch externen Dritten"
        Me.colAufgabenerfüllungExtern.FieldName = "AufgabenerfüllungExtern"
        Me.colAufgabenerfüllungExtern.MinWidth = 122
        Me.colAufgabenerfüllungExtern.Name = "colAufgabenerfüllungExtern"
        Me.colAufgabenerfüllungExtern.Visible = True
        Me.colAufgabenerfüllungExtern.Width = 403
        '
        'colAufgabenerfüllungExternName
        '
        Me.colAufgabenerfüllungExternName.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colAufgabenerfüllungExternName.AppearanceHeader.Options.UseFont = True
        Me.colAufgabenerfüllungExternName.AppearanceHeader.Options.UseTextOptions = True
        Me.colAufgabenerfüllungExternName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAufgabenerfüllungExternName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colAufgabenerfüllungExternName.Caption = "ggf. Name des externen Dritten"
        Me.colAufgabenerfüllungExternName.FieldName = "AufgabenerfüllungExternName"
        Me.colAufgabenerfüllungExternName.MinWidth = 122
        Me.colAufgabenerfüllungExternName.Name = "colAufgabenerfüllungExternName"
        Me.colAufgabenerfüllungExternName.Visible = True
        Me.colAufgabenerfüllungExternName.Width = 403
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.gridBand2.AppearanceHeader.Options.UseFont = True
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.Caption = "Steuerung"
        Me.gridBand2.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand7, Me.gridBand6})
        Me.gridBand2.MinWidth = 27
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 2
        Me.gridBand2.Width = 1219
        '
        'gridBand7
        '
        Me.gridBand7.Columns.Add(Me.colStandam)
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.VisibleIndex = 0
        Me.gridBand7.Width = 413
        '
        'colStandam
        '
        Me.colStandam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colStandam.AppearanceHeader.Options.UseFont = True
        Me.colStandam.AppearanceHeader.Options.UseTextOptions = True
        Me.colStandam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStandam.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colStandam.FieldName = "Stand am"
        Me.colStandam.MinWidth = 122
        Me.colStandam.Name = "colStandam"
        Me.colStandam.Visible = True
        Me.colStandam.Width = 413
        '
        'gridBand6
        '
        Me.gridBand6.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 8.142858!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridBand6.AppearanceHeader.Options.UseFont = True
        Me.gridBand6.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gridBand6.Caption = "Wiederaufnahme"
        Me.gridBand6.Columns.Add(Me.colWiederaufnahmeam)
        Me.gridBand6.Columns.Add(Me.colWiederaufnahmedurch)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.VisibleIndex = 1
        Me.gridBand6.Width = 806
        '
        'colWiederaufnahmeam
        '
        Me.colWiederaufnahmeam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnahmeam.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnahmeam.AppearanceHeader.Options.UseTextOptions = True
        Me.colWiederaufnahmeam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colWiederaufnahmeam.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colWiederaufnahmeam.Caption = "am"
        Me.colWiederaufnahmeam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.MinWidth = 122
        Me.colWiederaufnahmeam.Name = "colWiederaufnahmeam"
        Me.colWiederaufnahmeam.Visible = True
        Me.colWiederaufnahmeam.Width = 403
        '
        'colWiederaufnahmedurch
        '
        Me.colWiederaufnahmedurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colWiederaufnahmedurch.AppearanceHeader.Options.UseFont = True
        Me.colWiederaufnahmedurch.AppearanceHeader.Options.UseTextOptions = True
        Me.colWiederaufnahmedurch.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colWiederaufnahmedurch.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colWiederaufnahmedurch.Caption = "durch"
        Me.colWiederaufnahmedurch.FieldName = "Wiederaufnahme durch"
        Me.colWiederaufnahmedurch.MinWidth = 122
        Me.colWiederaufnahmedurch.Name = "colWiederaufnahmedurch"
        Me.colWiederaufnahmedurch.Visible = True
        Me.colWiederaufnahmedurch.Width = 403
        '
        'gridBand4
        '
        Me.gridBand4.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.gridBand4.AppearanceHeader.Options.UseFont = True
        Me.gridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gridBand4.Caption = "Kontrolle"
        Me.gridBand4.Columns.Add(Me.colKontrolleam)
        Me.gridBand4.Columns.Add(Me.colKontrolledurch)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 3
        Me.gridBand4.Width = 262
        '
        'colKontrolleam
        '
        Me.colKontrolleam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolleam.AppearanceHeader.Options.UseFont = True
        Me.colKontrolleam.AppearanceHeader.Options.UseTextOptions = True
        Me.colKontrolleam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colKontrolleam.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colKontrolleam.Caption = "am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.MinWidth = 35
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.Width = 131
        '
        'colKontrolledurch
        '
        Me.colKontrolledurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolledurch.AppearanceHeader.Options.UseFont = True
        Me.colKontrolledurch.AppearanceHeader.Options.UseTextOptions = True
        Me.colKontrolledurch.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colKontrolledurch.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colKontrolledurch.Caption = "durch"
        Me.colKontrolledurch.FieldName = "Kontrolle durch"
        Me.colKontrolledurch.MinWidth = 35
        Me.colKontrolledurch.Name = "colKontrolledurch"
        Me.colKontrolledurch.Visible = True
        Me.colKontrolledurch.Width = 131
        '
        'colhatCBExtern
        '
        Me.colhatCBExtern.FieldName = "hatCBExtern"
        Me.colhatCBExtern.MinWidth = 35
        Me.colhatCBExtern.Name = "colhatCBExtern"
        Me.colhatCBExtern.Visible = True
        Me.colhatCBExtern.Width = 131
        '
        'TreeViewIxleRenAnlageABindingSource
        '
        Me.TreeViewIxleRenAnlageABindingSource.DataMember = "TreeViewIxleRenAnlageA"
        Me.TreeViewIxleRenAnlageABindingSource.DataSource = Me.IXLERENDataSet
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeViewIxleRenAnlageATableAdapter
        '
        Me.TreeViewIxleRenAnlageATableAdapter.ClearBeforeFill = True
        '
        'TreeViewIxleRenAnlageATableAdapter1
        '
        Me.TreeViewIxleRenAnlageATableAdapter1.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SkinBarSubItem1, Me.BarButtonItemOpen, Me.BarButtonItemKontrolle, Me.BarButtonItemEdit, Me.BarButtonItemRe, Me.BarButtonItemOpenHistorie, Me.BarButtonItemKenntnisnahme})
        Me.BarManager1.MaxItemId = 19
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1553, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 890)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1553, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 890)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1553, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 890)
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
        Me.BarButtonItemKontrolle.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemEdit
        '
        Me.BarButtonItemEdit.Caption = "Ändern"
        Me.BarButtonItemEdit.Id = 15
        Me.BarButtonItemEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemEdit.Name = "BarButtonItemEdit"
        Me.BarButtonItemEdit.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemRe
        '
        Me.BarButtonItemRe.Caption = "Wiedereinstellen"
        Me.BarButtonItemRe.Id = 16
        Me.BarButtonItemRe.ImageOptions.Image = CType(resources.GetObject("BarButtonItemRe.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemRe.Name = "BarButtonItemRe"
        Me.BarButtonItemRe.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemOpenHistorie
        '
        Me.BarButtonItemOpenHistorie.Caption = "Historie"
        Me.BarButtonItemOpenHistorie.Id = 17
        Me.BarButtonItemOpenHistorie.ImageOptions.Image = CType(resources.GetObject("BarButtonItemOpenHistorie.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemOpenHistorie.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemOpenHistorie.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemOpenHistorie.Name = "BarButtonItemOpenHistorie"
        Me.BarButtonItemOpenHistorie.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemKenntnisnahme
        '
        Me.BarButtonItemKenntnisnahme.Caption = "Kenntnisnahme erfolgt"
        Me.BarButtonItemKenntnisnahme.Id = 18
        Me.BarButtonItemKenntnisnahme.ImageOptions.Image = CType(resources.GetObject("BarButtonItemKenntnisnahme.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemKenntnisnahme.Name = "BarButtonItemKenntnisnahme"
        Me.BarButtonItemKenntnisnahme.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemKontrolle), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRe), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpenHistorie)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'UCAnlageA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "UCAnlageA"
        Me.Size = New System.Drawing.Size(1553, 890)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeViewIxleRenAnlageABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TreeViewIxleRenAnlageABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IXLERENDataSet As IxleRen.IXLERENDataSet
    Friend WithEvents TreeViewIxleRenAnlageATableAdapter As IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageATableAdapter
    Friend WithEvents IxleRenDataSet1 As IxleRen.IXLERENDataSet
    Friend WithEvents TreeViewIxleRenAnlageATableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageATableAdapter
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferenz As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTitel As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAufgabenerfüllungIntern As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAufgabenerfüllungExtern As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAufgabenerfüllungExternName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSichtbar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStandam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWiederaufnahmeam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWiederaufnahmedurch As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents BarButtonItemOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemKontrolle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemOpenHistorie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemKenntnisnahme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colKontrolleam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colKontrolledurch As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colhatCBExtern As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
