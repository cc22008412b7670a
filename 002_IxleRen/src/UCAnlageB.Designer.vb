<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCAnlageB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCAnlageB))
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
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colInformation_GL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colKenntnisnahme = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStandam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colWiederaufnahmeam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colWiederaufnahmedurch = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colKontrolleam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colKontrolledurch = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TreeViewIxleRenAnlageBTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageBTableAdapter()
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
        Me.BarButtonItemKenntnisnahme = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "TreeViewIxleRenAnlageB"
        Me.GridControl1.DataSource = Me.IxleRenDataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1954, 1465)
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
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand3, Me.gridBand2})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colID, Me.colReferenz, Me.colTitel, Me.colStandam, Me.colKontrolleam, Me.colSichtbar, Me.colArbeitshilfeID, Me.colWiederaufnahmedurch, Me.colKontrolledurch, Me.colWiederaufnahmeam, Me.colKenntnisnahme, Me.colInformation_GL})
        Me.BandedGridView1.DetailHeight = 420
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colReferenz, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "Information der Geschäftsleitung bei "
        Me.GridBand1.Columns.Add(Me.colID)
        Me.GridBand1.Columns.Add(Me.colReferenz)
        Me.GridBand1.Columns.Add(Me.colTitel)
        Me.GridBand1.Columns.Add(Me.colSichtbar)
        Me.GridBand1.Columns.Add(Me.colArbeitshilfeID)
        Me.GridBand1.MinWidth = 60
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 365
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.MinWidth = 122
        Me.colID.Name = "colID"
        Me.colID.Width = 462
        '
        'colReferenz
        '
        Me.colReferenz.AppearanceCell.Options.UseTextOptions = True
        Me.colReferenz.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colReferenz.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colReferenz.AppearanceHeader.Options.UseFont = True
        Me.colReferenz.FieldName = "Referenz"
        Me.colReferenz.MinWidth = 122
        Me.colReferenz.Name = "colReferenz"
        Me.colReferenz.Visible = True
        Me.colReferenz.Width = 122
        '
        'colTitel
        '
        Me.colTitel.AppearanceCell.Options.UseTextOptions = True
        Me.colTitel.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colTitel.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colTitel.AppearanceHeader.Options.UseFont = True
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 122
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.Width = 243
        '
        'colSichtbar
        '
        Me.colSichtbar.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colSichtbar.AppearanceHeader.Options.UseFont = True
        Me.colSichtbar.FieldName = "Sichtbar"
        Me.colSichtbar.MinWidth = 122
        Me.colSichtbar.Name = "colSichtbar"
        Me.colSichtbar.Width = 462
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colArbeitshilfeID.AppearanceHeader.Options.UseFont = True
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 122
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Width = 462
        '
        'gridBand3
        '
        Me.gridBand3.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridBand3.AppearanceHeader.Options.UseFont = True
        Me.gridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand3.Caption = "Steuerung"
        Me.gridBand3.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand5, Me.gridBand4})
        Me.gridBand3.MinWidth = 40
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 1
        Me.gridBand3.Width = 1099
        '
        'gridBand5
        '
        Me.gridBand5.Columns.Add(Me.colInformation_GL)
        Me.gridBand5.Columns.Add(Me.colKenntnisnahme)
        Me.gridBand5.Columns.Add(Me.colStandam)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.VisibleIndex = 0
        Me.gridBand5.Width = 855
        '
        'colInformation_GL
        '
        Me.colInformation_GL.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colInformation_GL.AppearanceHeader.Options.UseFont = True
        Me.colInformation_GL.AppearanceHeader.Options.UseTextOptions = True
        Me.colInformation_GL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInformation_GL.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colInformation_GL.Caption = "Information der Geschäftsleitung"
        Me.colInformation_GL.FieldName = "Information_GL1"
        Me.colInformation_GL.MinWidth = 37
        Me.colInformation_GL.Name = "colInformation_GL"
        Me.colInformation_GL.Visible = True
        Me.colInformation_GL.Width = 295
        '
        'colKenntnisnahme
        '
        Me.colKenntnisnahme.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKenntnisnahme.AppearanceHeader.Options.UseFont = True
        Me.colKenntnisnahme.AppearanceHeader.Options.UseTextOptions = True
        Me.colKenntnisnahme.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKenntnisnahme.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colKenntnisnahme.Caption = "Kenntnisnahme / ggf Tätigwerden"
        Me.colKenntnisnahme.FieldName = "Kenntnisnahme"
        Me.colKenntnisnahme.MinWidth = 37
        Me.colKenntnisnahme.Name = "colKenntnisnahme"
        Me.colKenntnisnahme.Visible = True
        Me.colKenntnisnahme.Width = 361
        '
        'colStandam
        '
        Me.colStandam.AppearanceCell.Options.UseTextOptions = True
        Me.colStandam.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colStandam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colStandam.AppearanceHeader.Options.UseFont = True
        Me.colStandam.AppearanceHeader.Options.UseTextOptions = True
        Me.colStandam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStandam.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colStandam.FieldName = "Stand am"
        Me.colStandam.MinWidth = 122
        Me.colStandam.Name = "colStandam"
        Me.colStandam.Visible = True
        Me.colStandam.Width = 199
        '
        'gridBand4
        '
        Me.gridBand4.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridBand4.AppearanceHeader.Options.UseFont = True
        Me.gridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand4.Caption = "Wiederaufnahme"
        Me.gridBand4.Columns.Add(Me.colWiederaufnahmeam)
        Me.gridBand4.Columns.Add(Me.colWiederaufnahmedurch)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 1
        Me.gridBand4.Width = 244
        '
        'colWiederaufnahmeam
        '
        Me.colWiederaufnahmeam.AppearanceCell.Options.UseTextOptions = True
        Me.colWiederaufnahmeam.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        Me.colWiederaufnahmeam.Width = 122
        '
        'colWiederaufnahmedurch
        '
        Me.colWiederaufnahmedurch.AppearanceCell.Options.UseTextOptions = True
        Me.colWiederaufnahmedurch.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        Me.colWiederaufnahmedurch.Width = 122
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridBand2.AppearanceHeader.Options.UseFont = True
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.Caption = "Kontrolle"
        Me.gridBand2.Columns.Add(Me.colKontrolleam)
        Me.gridBand2.Columns.Add(Me.colKontrolledurch)
        Me.gridBand2.MinWidth = 40
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 2
        Me.gridBand2.Width = 244
        '
        'colKontrolleam
        '
        Me.colKontrolleam.AppearanceCell.Options.UseTextOptions = True
        Me.colKontrolleam.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colKontrolleam.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolleam.AppearanceHeader.Options.UseFont = True
        Me.colKontrolleam.AppearanceHeader.Options.UseTextOptions = True
        Me.colKontrolleam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colKontrolleam.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colKontrolleam.Caption = "am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.MinWidth = 122
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.Width = 122
        '
        'colKontrolledurch
        '
        Me.colKontrolledurch.AppearanceCell.Options.UseTextOptions = True
        Me.colKontrolledurch.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colKontrolledurch.AppearanceHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.colKontrolledurch.AppearanceHeader.Options.UseFont = True
        Me.colKontrolledurch.AppearanceHeader.Options.UseTextOptions = True
        Me.colKontrolledurch.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colKontrolledurch.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colKontrolledurch.Caption = "durch"
        Me.colKontrolledurch.FieldName = "Kontrolle durch"
        Me.colKontrolledurch.MinWidth = 122
        Me.colKontrolledurch.Name = "colKontrolledurch"
        Me.colKontrolledurch.Visible = True
        Me.colKontrolledurch.Width = 122
        '
        'TreeViewIxleRenAnlageBTableAdapter1
        '
        Me.TreeViewIxleRenAnlageBTableAdapter1.ClearBeforeFill = True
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1954, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 1465)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1954, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 1465)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1954, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 1465)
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
        '
        'BarButtonItemKenntnisnahme
        '
        Me.BarButtonItemKenntnisnahme.Caption = "Kenntnisnahme erfolgt"
        Me.BarButtonItemKenntnisnahme.Id = 18
        Me.BarButtonItemKenntnisnahme.ImageOptions.Image = CType(resources.GetObject("BarButtonItemKenntnisnahme.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemKenntnisnahme.Name = "BarButtonItemKenntnisnahme"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemKontrolle), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRe), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpenHistorie), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemKenntnisnahme)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'UCAnlageB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "UCAnlageB"
        Me.Size = New System.Drawing.Size(1954, 1465)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents TreeViewIxleRenAnlageBTableAdapter1 As Global.IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenAnlageBTableAdapter
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferenz As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTitel As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSichtbar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStandam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWiederaufnahmedurch As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWiederaufnahmeam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colKontrolleam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colKontrolledurch As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents colKenntnisnahme As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colInformation_GL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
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
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemKenntnisnahme As DevExpress.XtraBars.BarButtonItem
End Class
