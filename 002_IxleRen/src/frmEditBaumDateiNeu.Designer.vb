<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditBaumDateiNeu
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditBaumDateiNeu))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEditVorlage = New DevExpress.XtraEditors.LookUpEdit()
        Me.VorlagenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet3 = New Global.IxleRen.IXLERENDataSet3()
        Me.TextEditNodeName = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAnlegen = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditPath = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditFileName = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEditDatei = New DevExpress.XtraEditors.MemoEdit()
        Me.TextEditVersionMajor = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditVersionMinor = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEditArt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControl1item = New DevExpress.XtraLayout.LayoutControlItem()
        Me.VorlagenTableAdapter = New Global.IxleRen.IXLERENDataSet3TableAdapters.VorlagenTableAdapter()
        Me.vorlagenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IxleRenDataSet31 = New Global.IxleRen.IXLERENDataSet3()
        Me.VorlagenTableAdapter1 = New Global.IxleRen.IXLERENDataSet2TableAdapters.VorlagenTableAdapter()
        Me.IXLERENDataSet = New Global.IxleRen.IXLERENDataSet()
        Me.IXLERENDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ComboBoxEditVorlage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorlagenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditNodeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEditPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditFileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditDatei.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditVersionMajor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditVersionMinor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditArt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1item, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vorlagenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEditVorlage)
        Me.LayoutControl1.Controls.Add(Me.TextEditNodeName)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.TextEditPath)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.TextEditFileName)
        Me.LayoutControl1.Controls.Add(Me.MemoEditDatei)
        Me.LayoutControl1.Controls.Add(Me.TextEditVersionMajor)
        Me.LayoutControl1.Controls.Add(Me.TextEditVersionMinor)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEditArt)
        Me.LayoutControl1.Location = New System.Drawing.Point(12, 12)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1422, 142, 975, 600))
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1174, 558)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ComboBoxEditVorlage
        '
        Me.ComboBoxEditVorlage.Location = New System.Drawing.Point(112, 42)
        Me.ComboBoxEditVorlage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEditVorlage.Name = "ComboBoxEditVorlage"
        Me.ComboBoxEditVorlage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditVorlage.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 4, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Daten", "Daten", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Anzeigename", "Anzeigename", 4, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Art", "Art", 4, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Dateiname", "Dateiname", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Endung", "Endung", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Eingespielt", "Eingespielt", 4, DevExpress.Utils.FormatType.DateTime, "dd.MM.yyyy", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VersionUp", "Version Up", 4, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VersionLo", "Version Lo", 4, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Kommentar", "Kommentar", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Erstellt am", "Erstellt am", 4, DevExpress.Utils.FormatType.DateTime, "dd.MM.yyyy", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Erstellt von", "Erstellt von", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("letzteAenderung am", "letzte Aenderung am", 4, DevExpress.Utils.FormatType.DateTime, "dd.MM.yyyy", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("letzteAenderung von", "letzte Aenderung von", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("istFreigegeben", "ist Freigegeben", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Sortierung", "Sortierung", 4, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.ComboBoxEditVorlage.Properties.DataSource = Me.VorlagenBindingSource
        Me.ComboBoxEditVorlage.Properties.DisplayMember = "Anzeigename"
        Me.ComboBoxEditVorlage.Properties.NullText = ""
        Me.ComboBoxEditVorlage.Properties.PopupSizeable = False
        Me.ComboBoxEditVorlage.Properties.ShowHeader = False
        Me.ComboBoxEditVorlage.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ComboBoxEditVorlage.Properties.ValueMember = "ID"
        Me.ComboBoxEditVorlage.Size = New System.Drawing.Size(878, 26)
        Me.ComboBoxEditVorlage.StyleController = Me.LayoutControl1
        Me.ComboBoxEditVorlage.TabIndex = 11
        '
        'VorlagenBindingSource
        '
        Me.VorlagenBindingSource.DataMember = "Vorlagen"
        Me.VorlagenBindingSource.DataSource = Me.IXLERENDataSet3
        '
        'IXLERENDataSet3
        '
        Me.IXLERENDataSet3.DataSetName = "IXLERENDataSet3"
        Me.IXLERENDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextEditNodeName
        '
        Me.TextEditNodeName.Location = New System.Drawing.Point(112, 84)
        Me.TextEditNodeName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditNodeName.Name = "TextEditNodeName"
        Me.TextEditNodeName.Size = New System.Drawing.Size(1050, 26)
        Me.TextEditNodeName.StyleController = Me.LayoutControl1
        Me.TextEditNodeName.TabIndex = 7
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.BtnAnlegen)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 497)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1150, 49)
        Me.PanelControl1.TabIndex = 6
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(878, 6)
        Me.BtnAbbrechen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(136, 39)
        Me.BtnAbbrechen.TabIndex = 5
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
        Me.BtnAnlegen.Location = New System.Drawing.Point(736, 4)
        Me.BtnAnlegen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAnlegen.Name = "BtnAnlegen"
        Me.BtnAnlegen.Size = New System.Drawing.Size(136, 39)
        Me.BtnAnlegen.TabIndex = 4
        Me.BtnAnlegen.Text = "ANLEGEN"
        '
        'TextEditPath
        '
        Me.TextEditPath.Location = New System.Drawing.Point(112, 12)
        Me.TextEditPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditPath.Name = "TextEditPath"
        Me.TextEditPath.Size = New System.Drawing.Size(878, 26)
        Me.TextEditPath.StyleController = Me.LayoutControl1
        Me.TextEditPath.TabIndex = 5
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Verdana", 8.142858!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(1009, 12)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.MinimumSize = New System.Drawing.Size(0, 37)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(153, 37)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "ÖFFNEN"
        '
        'TextEditFileName
        '
        Me.TextEditFileName.Location = New System.Drawing.Point(112, 175)
        Me.TextEditFileName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditFileName.Name = "TextEditFileName"
        Me.TextEditFileName.Size = New System.Drawing.Size(1050, 26)
        Me.TextEditFileName.StyleController = Me.LayoutControl1
        Me.TextEditFileName.TabIndex = 7
        '
        'MemoEditDatei
        '
        Me.MemoEditDatei.Location = New System.Drawing.Point(12, 262)
        Me.MemoEditDatei.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemoEditDatei.Name = "MemoEditDatei"
        Me.MemoEditDatei.Size = New System.Drawing.Size(1150, 231)
        Me.MemoEditDatei.StyleController = Me.LayoutControl1
        Me.MemoEditDatei.TabIndex = 8
        '
        'TextEditVersionMajor
        '
        Me.TextEditVersionMajor.EditValue = "0"
        Me.TextEditVersionMajor.Location = New System.Drawing.Point(971, 128)
        Me.TextEditVersionMajor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditVersionMajor.Name = "TextEditVersionMajor"
        Me.TextEditVersionMajor.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditVersionMajor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditVersionMajor.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEditVersionMajor.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TextEditVersionMajor.Properties.MaskSettings.Set("mask", "n0")
        Me.TextEditVersionMajor.Size = New System.Drawing.Size(88, 26)
        Me.TextEditVersionMajor.StyleController = Me.LayoutControl1
        Me.TextEditVersionMajor.TabIndex = 7
        '
        'TextEditVersionMinor
        '
        Me.TextEditVersionMinor.EditValue = "0"
        Me.TextEditVersionMinor.Location = New System.Drawing.Point(1072, 128)
        Me.TextEditVersionMinor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditVersionMinor.Name = "TextEditVersionMinor"
        Me.TextEditVersionMinor.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditVersionMinor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEditVersionMinor.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEditVersionMinor.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TextEditVersionMinor.Properties.MaskSettings.Set("mask", "n0")
        Me.TextEditVersionMinor.Size = New System.Drawing.Size(90, 26)
        Me.TextEditVersionMinor.StyleController = Me.LayoutControl1
        Me.TextEditVersionMinor.TabIndex = 7
        '
        'ComboBoxEditArt
        '
        Me.ComboBoxEditArt.Location = New System.Drawing.Point(112, 128)
        Me.ComboBoxEditArt.Name = "ComboBoxEditArt"
        Me.ComboBoxEditArt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditArt.Properties.Items.AddRange(New Object() {"Arbeitshilfe", "Regelung"})
        Me.ComboBoxEditArt.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditArt.Size = New System.Drawing.Size(640, 26)
        Me.ComboBoxEditArt.StyleController = Me.LayoutControl1
        Me.ComboBoxEditArt.TabIndex = 9
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem4, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.LayoutControlItem8, Me.EmptySpaceItem1, Me.LayoutControlItem11, Me.EmptySpaceItem12, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.SimpleLabelItem1, Me.LayoutControlItem6})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1174, 558)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SimpleButton1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(997, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(157, 60)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem2.Control = Me.TextEditPath
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(982, 30)
        Me.LayoutControlItem2.Text = "Dateipfad:"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(88, 19)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 485)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1154, 53)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem4.Control = Me.TextEditNodeName
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1154, 30)
        Me.LayoutControlItem4.Text = "Titel:"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(88, 19)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 196)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 32)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(94, 32)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(1154, 32)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 102)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(1154, 12)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(982, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(15, 60)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem8.Control = Me.MemoEditDatei
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 228)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(1154, 257)
        Me.LayoutControlItem8.Text = "Kommentar:"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(88, 19)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 60)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1154, 12)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem11.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem11.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem11.Control = Me.ComboBoxEditArt
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 114)
        Me.LayoutControlItem11.MaxSize = New System.Drawing.Size(0, 35)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(186, 35)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(744, 35)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "Art:"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(88, 19)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 149)
        Me.EmptySpaceItem12.MaxSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem12.MinSize = New System.Drawing.Size(1023, 12)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(1154, 12)
        Me.EmptySpaceItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem9.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem9.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem9.Control = Me.TextEditVersionMajor
        Me.LayoutControlItem9.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem9.CustomizationFormText = "Name:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(959, 114)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(82, 35)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(92, 35)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "Version:"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem10.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem10.Control = Me.TextEditVersionMinor
        Me.LayoutControlItem10.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem10.CustomizationFormText = "Name:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(1051, 114)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(0, 35)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(91, 35)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(103, 35)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "."
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(6, 18)
        Me.LayoutControlItem10.TextToControlDistance = 3
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem5.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem5.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem5.Control = Me.TextEditFileName
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem5.CustomizationFormText = "Name:"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 161)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(0, 35)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(186, 35)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(1154, 35)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "Dateiname:"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(88, 19)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(744, 114)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 35)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(94, 35)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(105, 35)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem1.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SimpleLabelItem1.AutoSizeMode = CType(4, DevExpress.XtraLayout.SimpleLabelAutoSizeMode)
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(849, 114)
        Me.SimpleLabelItem1.MaxSize = New System.Drawing.Size(0, 35)
        Me.SimpleLabelItem1.MinSize = New System.Drawing.Size(97, 35)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(110, 35)
        Me.SimpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem1.Text = "Version:"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(88, 19)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.ComboBoxEditVorlage
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(982, 30)
        Me.LayoutControlItem6.Text = "Vorlage:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(88, 19)
        '
        'frmEditBaumDateiNeuLayoutControl2ConvertedLayout
        '
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Controls.Add(Me.LayoutControl1)
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Location = New System.Drawing.Point(0, 0)
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Name = "frmEditBaumDateiNeuLayoutControl2ConvertedLayout"
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Root = Me.LayoutControlGroup1
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.Size = New System.Drawing.Size(1198, 582)
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.TabIndex = 1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControl1item})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1198, 582)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControl1item
        '
        Me.LayoutControl1item.Control = Me.LayoutControl1
        Me.LayoutControl1item.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1item.Name = "LayoutControl1item"
        Me.LayoutControl1item.Size = New System.Drawing.Size(1178, 562)
        Me.LayoutControl1item.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControl1item.TextVisible = False
        '
        'VorlagenTableAdapter
        '
        Me.VorlagenTableAdapter.ClearBeforeFill = True
        '
        'vorlagenBindingSource1
        '
        Me.vorlagenBindingSource1.DataMember = "Vorlagen"
        Me.vorlagenBindingSource1.DataSource = Me.IxleRenDataSet31
        Me.vorlagenBindingSource1.Sort = ""
        '
        'IxleRenDataSet31
        '
        Me.IxleRenDataSet31.DataSetName = "IXLERENDataSet3"
        Me.IxleRenDataSet31.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VorlagenTableAdapter1
        '
        Me.VorlagenTableAdapter1.ClearBeforeFill = True
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IXLERENDataSetBindingSource
        '
        Me.IXLERENDataSetBindingSource.DataSource = Me.IXLERENDataSet
        Me.IXLERENDataSetBindingSource.Position = 0
        '
        'frmEditBaumDateiNeu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1198, 582)
        Me.Controls.Add(Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.LargeImage = CType(resources.GetObject("frmEditBaumDateiNeu.IconOptions.LargeImage"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditBaumDateiNeu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ARBEITSPAPIER EINSPIELEN"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ComboBoxEditVorlage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorlagenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditNodeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TextEditPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditDatei.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditVersionMajor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditVersionMinor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditArt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmEditBaumDateiNeuLayoutControl2ConvertedLayout.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1item, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vorlagenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEditPath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAnlegen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEditNodeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEditFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents MemoEditDatei As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditVersionMajor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditVersionMinor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents frmEditBaumDateiNeuLayoutControl2ConvertedLayout As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl1item As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEditArt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents ComboBoxEditVorlage As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IXLERENDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IXLERENDataSet As Global.IxleRen.IXLERENDataSet
    Friend WithEvents IXLERENDataSet3 As Global.IxleRen.IXLERENDataSet3
    Friend WithEvents VorlagenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VorlagenTableAdapter As Global.IxleRen.IXLERENDataSet3TableAdapters.VorlagenTableAdapter
    Friend WithEvents vorlagenBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents IxleRenDataSet31 As Global.IxleRen.IXLERENDataSet3
    Friend WithEvents VorlagenTableAdapter1 As Global.IxleRen.IXLERENDataSet2TableAdapters.VorlagenTableAdapter

End Class
