<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCGesellschaftenListe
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.panButton = New DevExpress.XtraEditors.PanelControl()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet51 = New IXLERENDataSet5()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBranche = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdresse = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotizen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLogo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMutterkonzern = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MandantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet6 = New IXLERENDataSet6()
        Me.MandantTableAdapter = New IxleRen.IXLERENDataSet6TableAdapters.MandantTableAdapter()
        Me.EinheitTableAdapter1 = New IxleRen.IXLERENDataSet5TableAdapters.EinheitTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panButton.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MandantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.panButton)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(998, 566)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'panButton
        '
        Me.panButton.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.panButton.Appearance.Options.UseBackColor = True
        Me.panButton.Controls.Add(Me.BtnDelete)
        Me.panButton.Controls.Add(Me.BtnEdit)
        Me.panButton.Controls.Add(Me.BtnNew)
        Me.panButton.Location = New System.Drawing.Point(8, 513)
        Me.panButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.panButton.Name = "panButton"
        Me.panButton.Size = New System.Drawing.Size(982, 46)
        Me.panButton.TabIndex = 6
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(702, 10)
        Me.BtnDelete.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(91, 27)
        Me.BtnDelete.TabIndex = 3
        Me.BtnDelete.Text = "LÖSCHEN"
        '
        'BtnEdit
        '
        Me.BtnEdit.Location = New System.Drawing.Point(607, 10)
        Me.BtnEdit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(91, 27)
        Me.BtnEdit.TabIndex = 2
        Me.BtnEdit.Text = "BEARBEITEN"
        '
        'BtnNew
        '
        Me.BtnNew.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnNew.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnNew.Appearance.Options.UseBackColor = True
        Me.BtnNew.Appearance.Options.UseFont = True
        Me.BtnNew.Appearance.Options.UseForeColor = True
        Me.BtnNew.Location = New System.Drawing.Point(513, 10)
        Me.BtnNew.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(91, 27)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "NEU"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Einheit"
        Me.GridControl1.DataSource = Me.IxleRenDataSet51
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GridControl1.Location = New System.Drawing.Point(8, 7)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(982, 504)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'IxleRenDataSet51
        '
        Me.IxleRenDataSet51.DataSetName = "IXLERENDataSet5"
        Me.IxleRenDataSet51.SchemaSerializationMode = System.Data.SchemaSerializationMode.[IncludeSchema]
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colName, Me.colBranche, Me.colAdresse, Me.colPLZ, Me.colOrt, Me.colNotizen, Me.colLogo, Me.colMutterkonzern, Me.colNr})
        Me.GridView1.DetailHeight = 227
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colBranche
        '
        Me.colBranche.FieldName = "Branche"
        Me.colBranche.Name = "colBranche"
        Me.colBranche.Visible = True
        Me.colBranche.VisibleIndex = 1
        '
        'colAdresse
        '
        Me.colAdresse.FieldName = "Adresse"
        Me.colAdresse.Name = "colAdresse"
        Me.colAdresse.Visible = True
        Me.colAdresse.VisibleIndex = 2
        '
        'colPLZ
        '
        Me.colPLZ.FieldName = "PLZ"
        Me.colPLZ.Name = "colPLZ"
        Me.colPLZ.Visible = True
        Me.colPLZ.VisibleIndex = 4
        '
        'colOrt
        '
        Me.colOrt.FieldName = "Ort"
        Me.colOrt.Name = "colOrt"
        Me.colOrt.Visible = True
        Me.colOrt.VisibleIndex = 3
        '
        'colNotizen
        '
        Me.colNotizen.FieldName = "Notizen"
        Me.colNotizen.Name = "colNotizen"
        Me.colNotizen.Visible = True
        Me.colNotizen.VisibleIndex = 5
        '
        'colLogo
        '
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.Name = "colLogo"
        '
        'colMutterkonzern
        '
        Me.colMutterkonzern.FieldName = "Mutterkonzern"
        Me.colMutterkonzern.Name = "colMutterkonzern"
        '
        'colNr
        '
        Me.colNr.FieldName = "Nr"
        Me.colNr.Name = "colNr"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(998, 566)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(984, 506)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.panButton
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 506)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(984, 48)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'MandantBindingSource
        '
        Me.MandantBindingSource.DataMember = "Mandant"
        Me.MandantBindingSource.DataSource = Me.IXLERENDataSet6
        '
        'IXLERENDataSet6
        '
        Me.IXLERENDataSet6.DataSetName = "IXLERENDataSet6"
        Me.IXLERENDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.[IncludeSchema]
        '
        'MandantTableAdapter
        '
        Me.MandantTableAdapter.ClearBeforeFill = True
        '
        'EinheitTableAdapter1
        '
        Me.EinheitTableAdapter1.ClearBeforeFill = True
        '
        'UCGesellschaftenListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "UCGesellschaftenListe"
        Me.Size = New System.Drawing.Size(998, 566)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panButton.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MandantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents panButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MandantBindingSource As BindingSource
    Friend WithEvents IXLERENDataSet6 As IXLERENDataSet6
    Friend WithEvents MandantTableAdapter As IXLERENDataSet6TableAdapters.MandantTableAdapter
    Friend WithEvents IxleRenDataSet51 As IXLERENDataSet5
    Friend WithEvents EinheitTableAdapter1 As IXLERENDataSet5TableAdapters.EinheitTableAdapter
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotizen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBranche As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdresse As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMutterkonzern As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNr As DevExpress.XtraGrid.Columns.GridColumn
End Class
