<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCIxleRen_EDIT_AddData
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEditModus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAnlegen = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditTitel = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditReferenz = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEditBold = New DevExpress.XtraEditors.CheckEdit()
        Me.ComboBoxEditIndDateien = New DevExpress.XtraEditors.LookUpEdit()
        Me.ViewIxleRenIndividuelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet = New IXLERENDataSet()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Root1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IXLERENDataSet1 = New IXLERENDataSet1()
        Me.View_IxleRen_IndividuelTableAdapter = New IxleRen.IXLERENDataSetTableAdapters.View_IxleRen_IndividuelTableAdapter()
        Me.View_GARRIBEX_Individuelle_DateienTableAdapter = New IxleRen.IXLERENDataSetTableAdapters.View_GARRIBEX_Individuelle_DateienTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ComboBoxEditModus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.TextEditTitel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditReferenz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditBold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditIndDateien.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewIxleRenIndividuelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEditModus)
        Me.LayoutControl1.Controls.Add(Me.PanelControl11)
        Me.LayoutControl1.Controls.Add(Me.TextEditTitel)
        Me.LayoutControl1.Controls.Add(Me.TextEditReferenz)
        Me.LayoutControl1.Controls.Add(Me.CheckEditBold)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEditIndDateien)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1592, 0, 1137, 700)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1021, 243)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ComboBoxEditModus
        '
        Me.ComboBoxEditModus.Location = New System.Drawing.Point(170, 65)
        Me.ComboBoxEditModus.Name = "ComboBoxEditModus"
        Me.ComboBoxEditModus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditModus.Properties.DropDownRows = 3
        Me.ComboBoxEditModus.Properties.ItemAutoHeight = True
        Me.ComboBoxEditModus.Properties.PopupSizeable = True
        Me.ComboBoxEditModus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditModus.Size = New System.Drawing.Size(223, 38)
        Me.ComboBoxEditModus.StyleController = Me.LayoutControl1
        Me.ComboBoxEditModus.TabIndex = 12
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl11.Controls.Add(Me.BtnAnlegen)
        Me.PanelControl11.Location = New System.Drawing.Point(23, 159)
        Me.PanelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(975, 61)
        Me.PanelControl11.TabIndex = 10
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(814, 7)
        Me.BtnAbbrechen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(151, 47)
        Me.BtnAbbrechen.TabIndex = 3
        Me.BtnAbbrechen.Text = "ABBRECHEN"
        '
        'BtnAnlegen
        '
        Me.BtnAnlegen.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnAnlegen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAnlegen.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnAnlegen.Appearance.Options.UseBackColor = True
        Me.BtnAnlegen.Appearance.Options.UseFont = True
        Me.BtnAnlegen.Appearance.Options.UseForeColor = True
        Me.BtnAnlegen.Location = New System.Drawing.Point(641, 7)
        Me.BtnAnlegen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAnlegen.Name = "BtnAnlegen"
        Me.BtnAnlegen.Size = New System.Drawing.Size(151, 47)
        Me.BtnAnlegen.TabIndex = 2
        Me.BtnAnlegen.Text = "ANLEGEN"
        '
        'TextEditTitel
        '
        Me.TextEditTitel.Location = New System.Drawing.Point(544, 23)
        Me.TextEditTitel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditTitel.Name = "TextEditTitel"
        Me.TextEditTitel.Size = New System.Drawing.Size(454, 38)
        Me.TextEditTitel.StyleController = Me.LayoutControl1
        Me.TextEditTitel.TabIndex = 9
        '
        'TextEditReferenz
        '
        Me.TextEditReferenz.Location = New System.Drawing.Point(170, 23)
        Me.TextEditReferenz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditReferenz.Name = "TextEditReferenz"
        Me.TextEditReferenz.Size = New System.Drawing.Size(121, 38)
        Me.TextEditReferenz.StyleController = Me.LayoutControl1
        Me.TextEditReferenz.TabIndex = 9
        '
        'CheckEditBold
        '
        Me.CheckEditBold.Location = New System.Drawing.Point(397, 65)
        Me.CheckEditBold.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckEditBold.Name = "CheckEditBold"
        Me.CheckEditBold.Properties.Caption = "Text - Fett:"
        Me.CheckEditBold.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEditBold.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEditBold.Size = New System.Drawing.Size(176, 35)
        Me.CheckEditBold.StyleController = Me.LayoutControl1
        Me.CheckEditBold.TabIndex = 13
        '
        'ComboBoxEditIndDateien
        '
        Me.ComboBoxEditIndDateien.Location = New System.Drawing.Point(170, 107)
        Me.ComboBoxEditIndDateien.Name = "ComboBoxEditIndDateien"
        Me.ComboBoxEditIndDateien.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditIndDateien.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 35, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Dateiname", "Dateiname", 105, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("RefId", "Ref Id", 67, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.ComboBoxEditIndDateien.Properties.DataSource = Me.ViewIxleRenIndividuelBindingSource
        Me.ComboBoxEditIndDateien.Properties.DisplayMember = "Dateiname"
        Me.ComboBoxEditIndDateien.Properties.NullText = ""
        Me.ComboBoxEditIndDateien.Properties.ValueMember = "ID"
        Me.ComboBoxEditIndDateien.Size = New System.Drawing.Size(828, 38)
        Me.ComboBoxEditIndDateien.StyleController = Me.LayoutControl1
        Me.ComboBoxEditIndDateien.TabIndex = 11
        '
        'ViewIxleRenIndividuelBindingSource
        '
        Me.ViewIxleRenIndividuelBindingSource.DataMember = "View_GARRIBEX_Individuelle_Dateien"
        Me.ViewIxleRenIndividuelBindingSource.DataSource = Me.IXLERENDataSet
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Root1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1021, 243)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Root1
        '
        Me.Root1.CustomizationFormText = "Root"
        Me.Root1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root1.GroupBordersVisible = False
        Me.Root1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.LayoutControlItem5, Me.EmptySpaceItem3, Me.LayoutControlItem6})
        Me.Root1.Location = New System.Drawing.Point(0, 0)
        Me.Root1.Name = "Root1"
        Me.Root1.OptionsItemText.TextToControlDistance = 3
        Me.Root1.Padding = New DevExpress.XtraLayout.Utils.Padding(11, 11, 11, 11)
        Me.Root1.Size = New System.Drawing.Size(1001, 223)
        Me.Root1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root1.Text = "Root"
        Me.Root1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 126)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(979, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl11
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 136)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(979, 65)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ComboBoxEditIndDateien
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(979, 42)
        Me.LayoutControlItem3.Text = "Datei zuordnen:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(135, 23)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TextEditReferenz
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem4.CustomizationFormText = "Ordnername"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(272, 42)
        Me.LayoutControlItem4.Text = "Prozessindex:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(135, 23)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextEditTitel
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem1.CustomizationFormText = "Ordnername"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(374, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(605, 42)
        Me.LayoutControlItem1.Text = "Prozessname:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(135, 23)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(272, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(102, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ComboBoxEditModus
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(374, 42)
        Me.LayoutControlItem5.Text = "Modus"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(135, 23)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(554, 42)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(425, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CheckEditBold
        Me.LayoutControlItem6.Location = New System.Drawing.Point(374, 42)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(180, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'IXLERENDataSet1
        '
        Me.IXLERENDataSet1.DataSetName = "IXLERENDataSet1"
        Me.IXLERENDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View_IxleRen_IndividuelTableAdapter
        '
        Me.View_IxleRen_IndividuelTableAdapter.ClearBeforeFill = True
        '
        'View_GARRIBEX_Individuelle_DateienTableAdapter
        '
        Me.View_GARRIBEX_Individuelle_DateienTableAdapter.ClearBeforeFill = True
        '
        'UCIxleRen_EDIT_AddData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 243)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "UCIxleRen_EDIT_AddData"
        Me.Text = "ZEILE EINFÜGEN"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ComboBoxEditModus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.TextEditTitel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditReferenz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditBold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditIndDateien.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewIxleRenIndividuelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAnlegen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEditTitel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEditModus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEditReferenz As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEditBold As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEditIndDateien As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IXLERENDataSet As IXLERENDataSet
    Friend WithEvents IXLERENDataSet1 As IXLERENDataSet1
    Friend WithEvents ViewIxleRenIndividuelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents View_IxleRen_IndividuelTableAdapter As IXLERENDataSetTableAdapters.View_IxleRen_IndividuelTableAdapter
    Friend WithEvents View_GARRIBEX_Individuelle_DateienTableAdapter As IXLERENDataSetTableAdapters.View_GARRIBEX_Individuelle_DateienTableAdapter
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
