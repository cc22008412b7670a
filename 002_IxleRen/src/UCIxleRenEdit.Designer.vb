<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCIxleRenEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCIxleRenEdit))
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.colReferenz = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTitel = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSichtbar = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colRefParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colistSchreibgeschuetzt = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.IxleRenDataSet2 = New IxleRen.IXLERENDataSet()
        Me.TreeViewIxleRenTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.TreeViewIxleRenTableAdapter()
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemSichtbar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemUnsichtbar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'treeListBand3
        '
        Me.treeListBand3.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand3.AppearanceHeader.Options.UseFont = True
        Me.treeListBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.treeListBand3.Caption = "GARRIBEX Board"
        Me.treeListBand3.MinWidth = 24
        Me.treeListBand3.Name = "treeListBand3"
        Me.treeListBand3.Width = 638
        '
        'treeListBand2
        '
        Me.treeListBand2.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand2.AppearanceHeader.Options.UseFont = True
        Me.treeListBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.treeListBand2.Caption = "Steuerung"
        Me.treeListBand2.MinWidth = 24
        Me.treeListBand2.Name = "treeListBand2"
        Me.treeListBand2.Width = 920
        '
        'treeListBand1
        '
        Me.treeListBand1.AppearanceHeader.Font = New System.Drawing.Font("Verdana", 9.857143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeListBand1.AppearanceHeader.Options.UseFont = True
        Me.treeListBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.treeListBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.treeListBand1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.treeListBand1.Caption = "Kontrolle"
        Me.treeListBand1.MinWidth = 24
        Me.treeListBand1.Name = "treeListBand1"
        Me.treeListBand1.Width = 226
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colReferenz, Me.colTitel, Me.colSichtbar, Me.colArbeitshilfeID, Me.colRefParentID, Me.colistSchreibgeschuetzt})
        Me.TreeList1.DataMember = "TreeViewIxleRen"
        Me.TreeList1.DataSource = Me.IxleRenDataSet1
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Font = New System.Drawing.Font("Verdana", 11.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeList1.Location = New System.Drawing.Point(0, 0)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsBehavior.ReadOnly = True
        Me.TreeList1.OptionsMenu.EnableColumnMenu = False
        Me.TreeList1.OptionsMenu.EnableFooterMenu = False
        Me.TreeList1.OptionsMenu.EnableNodeMenu = False
        Me.TreeList1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TreeList1.Size = New System.Drawing.Size(1405, 985)
        Me.TreeList1.TabIndex = 0
        '
        'colReferenz
        '
        Me.colReferenz.FieldName = "Referenz"
        Me.colReferenz.Name = "colReferenz"
        Me.colReferenz.Visible = True
        Me.colReferenz.VisibleIndex = 0
        Me.colReferenz.Width = 20
        '
        'colTitel
        '
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 1
        Me.colTitel.Width = 1342
        '
        'colSichtbar
        '
        Me.colSichtbar.FieldName = "Sichtbar"
        Me.colSichtbar.Name = "colSichtbar"
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        '
        'colRefParentID
        '
        Me.colRefParentID.FieldName = "RefParentID"
        Me.colRefParentID.Name = "colRefParentID"
        '
        'colistSchreibgeschuetzt
        '
        Me.colistSchreibgeschuetzt.FieldName = "istSchreibgeschuetzt"
        Me.colistSchreibgeschuetzt.Name = "colistSchreibgeschuetzt"
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IxleRenDataSet2
        '
        Me.IxleRenDataSet2.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeViewIxleRenTableAdapter1
        '
        Me.TreeViewIxleRenTableAdapter1.ClearBeforeFill = True
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "cancel_32x32.png")
        Me.ImageCollection2.Images.SetKeyName(1, "apply_32x32.png")
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemSichtbar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemUnsichtbar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemSichtbar
        '
        Me.BarButtonItemSichtbar.Caption = "Aktiv"
        Me.BarButtonItemSichtbar.Id = 0
        Me.BarButtonItemSichtbar.ImageOptions.Image = CType(resources.GetObject("BarButtonItemSichtbar.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemSichtbar.Name = "BarButtonItemSichtbar"
        '
        'BarButtonItemUnsichtbar
        '
        Me.BarButtonItemUnsichtbar.Caption = "Inaktiv"
        Me.BarButtonItemUnsichtbar.Id = 1
        Me.BarButtonItemUnsichtbar.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUnsichtbar.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUnsichtbar.Name = "BarButtonItemUnsichtbar"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemSichtbar, Me.BarButtonItemUnsichtbar, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1405, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 985)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1405, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 985)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1405, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 985)
        '
        'PopupMenu2
        '
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Punkt hinzufügen"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'UCIxleRenEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "UCIxleRenEdit"
        Me.Size = New System.Drawing.Size(1405, 985)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colTitel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSichtbar As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colRefParentID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents TreeViewIxleRenTableAdapter1 As IXLERENDataSetTableAdapters.TreeViewIxleRenTableAdapter
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemSichtbar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemUnsichtbar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colistSchreibgeschuetzt As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents IxleRenDataSet2 As IXLERENDataSet
    Friend WithEvents colReferenz As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem

End Class
