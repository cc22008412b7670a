<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCBaumEditControl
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.QSSONLINEDataSet = New IxleRen.IXLERENDataSet()
        Me.TreeViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHandbuch_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListimageUrl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTooltip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJahr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArbeitshilfeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitel = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSSONLINEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TreeViewBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(2015, 825)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colParentID, Me.colHandbuch_Id, Me.colListimageUrl, Me.colTooltip, Me.colJahr, Me.colArbeitshilfeID, Me.colTitel})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'QSSONLINEDataSet
        '
        Me.QSSONLINEDataSet.DataSetName = "QSSONLINEDataSet"
        Me.QSSONLINEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeViewBindingSource
        '
        Me.TreeViewBindingSource.DataMember = "TreeView"
        Me.TreeViewBindingSource.DataSource = Me.QSSONLINEDataSet
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.MinWidth = 30
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 112
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.MinWidth = 30
        Me.colParentID.Name = "colParentID"
        Me.colParentID.Visible = True
        Me.colParentID.VisibleIndex = 1
        Me.colParentID.Width = 112
        '
        'colHandbuch_Id
        '
        Me.colHandbuch_Id.FieldName = "Handbuch_Id"
        Me.colHandbuch_Id.MinWidth = 30
        Me.colHandbuch_Id.Name = "colHandbuch_Id"
        Me.colHandbuch_Id.Visible = True
        Me.colHandbuch_Id.VisibleIndex = 2
        Me.colHandbuch_Id.Width = 112
        '
        'colListimageUrl
        '
        Me.colListimageUrl.FieldName = "ListimageUrl"
        Me.colListimageUrl.MinWidth = 30
        Me.colListimageUrl.Name = "colListimageUrl"
        Me.colListimageUrl.Visible = True
        Me.colListimageUrl.VisibleIndex = 3
        Me.colListimageUrl.Width = 112
        '
        'colTooltip
        '
        Me.colTooltip.FieldName = "Tooltip"
        Me.colTooltip.MinWidth = 30
        Me.colTooltip.Name = "colTooltip"
        Me.colTooltip.Visible = True
        Me.colTooltip.VisibleIndex = 4
        Me.colTooltip.Width = 112
        '
        'colJahr
        '
        Me.colJahr.FieldName = "Jahr"
        Me.colJahr.MinWidth = 30
        Me.colJahr.Name = "colJahr"
        Me.colJahr.Visible = True
        Me.colJahr.VisibleIndex = 5
        Me.colJahr.Width = 112
        '
        'colArbeitshilfeID
        '
        Me.colArbeitshilfeID.FieldName = "ArbeitshilfeID"
        Me.colArbeitshilfeID.MinWidth = 30
        Me.colArbeitshilfeID.Name = "colArbeitshilfeID"
        Me.colArbeitshilfeID.Visible = True
        Me.colArbeitshilfeID.VisibleIndex = 6
        Me.colArbeitshilfeID.Width = 112
        '
        'colTitel
        '
        Me.colTitel.FieldName = "Titel"
        Me.colTitel.MinWidth = 30
        Me.colTitel.Name = "colTitel"
        Me.colTitel.Visible = True
        Me.colTitel.VisibleIndex = 7
        Me.colTitel.Width = 112
        '
        'UCBaumEditControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "UCBaumEditControl"
        Me.Size = New System.Drawing.Size(2015, 825)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSSONLINEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TreeViewBindingSource As BindingSource
    Friend WithEvents QSSONLINEDataSet As IXLERENDataSet
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHandbuch_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListimageUrl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTooltip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJahr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitel As DevExpress.XtraGrid.Columns.GridColumn
End Class
