<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditBenutzerNeu
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditBenutzerNeu))
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEditEinheit = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.EinheitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet5 = New IxleRen.IXLERENDataSet5()
        Me.MemoEditBemerkungen = New DevExpress.XtraEditors.MemoEdit()
        Me.TextEditKuerzel = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditEMail = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditVorname = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditAbteilung = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditName = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditPasswort2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditPasswort1 = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEditRolle = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.UserProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSet = New IxleRen.IXLERENDataSet()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItemEMAIL = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemVorname = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemAbteilung = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemKuerzel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemProfil = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemPasswort1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemPasswort2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemNote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EinheitTableAdapter = New IxleRen.IXLERENDataSet5TableAdapters.EinheitTableAdapter()
        Me.UserProfileTableAdapter = New IxleRen.IXLERENDataSetTableAdapters.UserProfileTableAdapter()
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.SuspendLayout()
        CType(Me.ComboBoxEditEinheit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EinheitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditBemerkungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditKuerzel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEditEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditVorname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditAbteilung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditPasswort2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditPasswort1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditRolle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemEMAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemVorname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemAbteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemKuerzel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemProfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemPasswort1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemPasswort2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        '
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.ComboBoxEditEinheit)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.MemoEditBemerkungen)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditKuerzel)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.PanelControl1)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditEMail)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditVorname)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditAbteilung)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditName)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditPasswort2)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditPasswort1)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.ComboBoxEditRolle)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Location = New System.Drawing.Point(0, 0)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Name = "frmEditMitarbeiterNeuLayoutControl1ConvertedLayout"
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(678, 406, 1370, 812))
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Root = Me.LayoutControlGroup1
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Size = New System.Drawing.Size(969, 469)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.TabIndex = 4
        '
        'ComboBoxEditEinheit
        '
        Me.ComboBoxEditEinheit.EditValue = ""
        Me.ComboBoxEditEinheit.Location = New System.Drawing.Point(213, 102)
        Me.ComboBoxEditEinheit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEditEinheit.Name = "ComboBoxEditEinheit"
        Me.ComboBoxEditEinheit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditEinheit.Properties.DataSource = Me.EinheitBindingSource
        Me.ComboBoxEditEinheit.Properties.DisplayMember = "Name"
        Me.ComboBoxEditEinheit.Properties.ValueMember = "Id"
        Me.ComboBoxEditEinheit.Size = New System.Drawing.Size(268, 26)
        Me.ComboBoxEditEinheit.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.ComboBoxEditEinheit.TabIndex = 15
        '
        'EinheitBindingSource
        '
        Me.EinheitBindingSource.DataMember = "Einheit"
        Me.EinheitBindingSource.DataSource = Me.IXLERENDataSet5
        '
        'IXLERENDataSet5
        '
        Me.IXLERENDataSet5.DataSetName = "IXLERENDataSet5"
        Me.IXLERENDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MemoEditBemerkungen
        '
        Me.MemoEditBemerkungen.Location = New System.Drawing.Point(213, 192)
        Me.MemoEditBemerkungen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemoEditBemerkungen.Name = "MemoEditBemerkungen"
        Me.MemoEditBemerkungen.Properties.LinesCount = 10
        Me.MemoEditBemerkungen.Size = New System.Drawing.Size(744, 174)
        Me.MemoEditBemerkungen.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.MemoEditBemerkungen.TabIndex = 14
        '
        'TextEditKuerzel
        '
        Me.TextEditKuerzel.Location = New System.Drawing.Point(213, 42)
        Me.TextEditKuerzel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditKuerzel.Name = "TextEditKuerzel"
        Me.TextEditKuerzel.Size = New System.Drawing.Size(268, 26)
        Me.TextEditKuerzel.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditKuerzel.TabIndex = 11
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.BtnNew)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 384)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(945, 73)
        Me.PanelControl1.TabIndex = 10
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Location = New System.Drawing.Point(797, 15)
        Me.btnAbbrechen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(136, 39)
        Me.btnAbbrechen.TabIndex = 10
        Me.btnAbbrechen.Text = "ABBRECHEN"
        '
        'BtnNew
        '
        Me.BtnNew.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnNew.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnNew.Appearance.Options.UseBackColor = True
        Me.BtnNew.Appearance.Options.UseFont = True
        Me.BtnNew.Appearance.Options.UseForeColor = True
        Me.BtnNew.Location = New System.Drawing.Point(633, 15)
        Me.BtnNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(136, 39)
        Me.BtnNew.TabIndex = 9
        Me.BtnNew.Text = "SPEICHERN"
        '
        'TextEditEMail
        '
        Me.TextEditEMail.Location = New System.Drawing.Point(698, 72)
        Me.TextEditEMail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditEMail.Name = "TextEditEMail"
        Me.TextEditEMail.Size = New System.Drawing.Size(259, 26)
        Me.TextEditEMail.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditEMail.TabIndex = 9
        '
        'TextEditVorname
        '
        Me.TextEditVorname.Location = New System.Drawing.Point(213, 12)
        Me.TextEditVorname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditVorname.Name = "TextEditVorname"
        Me.TextEditVorname.Size = New System.Drawing.Size(268, 26)
        Me.TextEditVorname.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditVorname.TabIndex = 8
        '
        'TextEditAbteilung
        '
        Me.TextEditAbteilung.Location = New System.Drawing.Point(698, 42)
        Me.TextEditAbteilung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditAbteilung.Name = "TextEditAbteilung"
        Me.TextEditAbteilung.Size = New System.Drawing.Size(259, 26)
        Me.TextEditAbteilung.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditAbteilung.TabIndex = 7
        '
        'TextEditName
        '
        Me.TextEditName.Location = New System.Drawing.Point(698, 12)
        Me.TextEditName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditName.Name = "TextEditName"
        Me.TextEditName.Size = New System.Drawing.Size(259, 26)
        Me.TextEditName.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditName.TabIndex = 6
        '
        'TextEditPasswort2
        '
        Me.TextEditPasswort2.Location = New System.Drawing.Point(213, 162)
        Me.TextEditPasswort2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditPasswort2.Name = "TextEditPasswort2"
        Me.TextEditPasswort2.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPasswort2.Size = New System.Drawing.Size(744, 26)
        Me.TextEditPasswort2.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditPasswort2.TabIndex = 7
        '
        'TextEditPasswort1
        '
        Me.TextEditPasswort1.Location = New System.Drawing.Point(213, 132)
        Me.TextEditPasswort1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditPasswort1.Name = "TextEditPasswort1"
        Me.TextEditPasswort1.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPasswort1.Size = New System.Drawing.Size(744, 26)
        Me.TextEditPasswort1.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditPasswort1.TabIndex = 7
        '
        'ComboBoxEditRolle
        '
        Me.ComboBoxEditRolle.EditValue = ""
        Me.ComboBoxEditRolle.Location = New System.Drawing.Point(213, 72)
        Me.ComboBoxEditRolle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEditRolle.Name = "ComboBoxEditRolle"
        Me.ComboBoxEditRolle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditRolle.Properties.DataSource = Me.UserProfileBindingSource
        Me.ComboBoxEditRolle.Properties.DisplayMember = "name"
        Me.ComboBoxEditRolle.Properties.ValueMember = "profil_id"
        Me.ComboBoxEditRolle.Size = New System.Drawing.Size(268, 26)
        Me.ComboBoxEditRolle.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.ComboBoxEditRolle.TabIndex = 12
        '
        'UserProfileBindingSource
        '
        Me.UserProfileBindingSource.DataMember = "UserProfile"
        Me.UserProfileBindingSource.DataSource = Me.IXLERENDataSet
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItemEMAIL, Me.LayoutControlItem2, Me.LayoutControlItemName, Me.LayoutControlItemVorname, Me.LayoutControlItemAbteilung, Me.LayoutControlItemKuerzel, Me.LayoutControlItemProfil, Me.LayoutControlItemPasswort1, Me.LayoutControlItemPasswort2, Me.LayoutControlItemNote, Me.EmptySpaceItem2, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(969, 469)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 358)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(949, 14)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItemEMAIL
        '
        Me.LayoutControlItemEMAIL.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemEMAIL.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemEMAIL.Control = Me.TextEditEMail
        Me.LayoutControlItemEMAIL.Location = New System.Drawing.Point(485, 60)
        Me.LayoutControlItemEMAIL.Name = "LayoutControlItemEMAIL"
        Me.LayoutControlItemEMAIL.Size = New System.Drawing.Size(464, 60)
        Me.LayoutControlItemEMAIL.Text = "E-Mail:"
        Me.LayoutControlItemEMAIL.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 372)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 77)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(4, 77)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(949, 77)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItemName
        '
        Me.LayoutControlItemName.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemName.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemName.Control = Me.TextEditName
        Me.LayoutControlItemName.Location = New System.Drawing.Point(485, 0)
        Me.LayoutControlItemName.Name = "LayoutControlItemName"
        Me.LayoutControlItemName.Size = New System.Drawing.Size(464, 30)
        Me.LayoutControlItemName.Text = "Name:"
        Me.LayoutControlItemName.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemVorname
        '
        Me.LayoutControlItemVorname.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemVorname.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemVorname.Control = Me.TextEditVorname
        Me.LayoutControlItemVorname.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItemVorname.Name = "LayoutControlItemVorname"
        Me.LayoutControlItemVorname.Size = New System.Drawing.Size(473, 30)
        Me.LayoutControlItemVorname.Text = "Vorname:"
        Me.LayoutControlItemVorname.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemAbteilung
        '
        Me.LayoutControlItemAbteilung.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemAbteilung.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemAbteilung.Control = Me.TextEditAbteilung
        Me.LayoutControlItemAbteilung.Location = New System.Drawing.Point(485, 30)
        Me.LayoutControlItemAbteilung.Name = "LayoutControlItemAbteilung"
        Me.LayoutControlItemAbteilung.Size = New System.Drawing.Size(464, 30)
        Me.LayoutControlItemAbteilung.Text = "Abteilung:"
        Me.LayoutControlItemAbteilung.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemKuerzel
        '
        Me.LayoutControlItemKuerzel.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemKuerzel.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemKuerzel.Control = Me.TextEditKuerzel
        Me.LayoutControlItemKuerzel.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItemKuerzel.Name = "LayoutControlItemKuerzel"
        Me.LayoutControlItemKuerzel.Size = New System.Drawing.Size(473, 30)
        Me.LayoutControlItemKuerzel.Text = "Kürzel"
        Me.LayoutControlItemKuerzel.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemProfil
        '
        Me.LayoutControlItemProfil.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemProfil.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemProfil.Control = Me.ComboBoxEditRolle
        Me.LayoutControlItemProfil.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItemProfil.Name = "LayoutControlItemProfil"
        Me.LayoutControlItemProfil.Size = New System.Drawing.Size(473, 30)
        Me.LayoutControlItemProfil.Text = "Rolle(n):"
        Me.LayoutControlItemProfil.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemPasswort1
        '
        Me.LayoutControlItemPasswort1.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemPasswort1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemPasswort1.Control = Me.TextEditPasswort1
        Me.LayoutControlItemPasswort1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemPasswort1.CustomizationFormText = "Abteilung:"
        Me.LayoutControlItemPasswort1.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItemPasswort1.Name = "LayoutControlItemPasswort1"
        Me.LayoutControlItemPasswort1.Size = New System.Drawing.Size(949, 30)
        Me.LayoutControlItemPasswort1.Text = "Passwort:"
        Me.LayoutControlItemPasswort1.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemPasswort2
        '
        Me.LayoutControlItemPasswort2.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemPasswort2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemPasswort2.Control = Me.TextEditPasswort2
        Me.LayoutControlItemPasswort2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemPasswort2.CustomizationFormText = "Abteilung:"
        Me.LayoutControlItemPasswort2.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlItemPasswort2.Name = "LayoutControlItemPasswort2"
        Me.LayoutControlItemPasswort2.Size = New System.Drawing.Size(949, 30)
        Me.LayoutControlItemPasswort2.Text = "Passwort (wdh.):"
        Me.LayoutControlItemPasswort2.TextSize = New System.Drawing.Size(189, 26)
        '
        'LayoutControlItemNote
        '
        Me.LayoutControlItemNote.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemNote.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemNote.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItemNote.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItemNote.Control = Me.MemoEditBemerkungen
        Me.LayoutControlItemNote.Location = New System.Drawing.Point(0, 180)
        Me.LayoutControlItemNote.MinSize = New System.Drawing.Size(46, 9)
        Me.LayoutControlItemNote.Name = "LayoutControlItemNote"
        Me.LayoutControlItemNote.Size = New System.Drawing.Size(949, 178)
        Me.LayoutControlItemNote.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItemNote.Text = "Kommentar:"
        Me.LayoutControlItemNote.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemNote.TextSize = New System.Drawing.Size(189, 26)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(473, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(12, 120)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.ComboBoxEditEinheit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(473, 30)
        Me.LayoutControlItem1.Text = "Gesellschaft(en):"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(189, 26)
        '
        'EinheitTableAdapter
        '
        Me.EinheitTableAdapter.ClearBeforeFill = True
        '
        'UserProfileTableAdapter
        '
        Me.UserProfileTableAdapter.ClearBeforeFill = True
        '
        'frmEditBenutzerNeu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 469)
        Me.Controls.Add(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmEditBenutzerNeu.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditBenutzerNeu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BENUTZER"
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.ResumeLayout(False)
        CType(Me.ComboBoxEditEinheit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EinheitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditBemerkungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditKuerzel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TextEditEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditVorname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditAbteilung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditPasswort2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditPasswort1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditRolle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemEMAIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemVorname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemAbteilung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemKuerzel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemProfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemPasswort1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemPasswort2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmEditMitarbeiterNeuLayoutControl1ConvertedLayout As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextEditName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditAbteilung As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemAbteilung As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEditEMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditVorname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemVorname As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemEMAIL As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditKuerzel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemKuerzel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditPasswort2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemPasswort2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemProfil As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditPasswort1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemPasswort1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEditBemerkungen As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItemNote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ComboBoxEditRolle As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents IXLERENDataSet As IxleRen.IXLERENDataSet
    Friend WithEvents UserProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserProfileTableAdapter As IxleRen.IXLERENDataSetTableAdapters.UserProfileTableAdapter
    Friend WithEvents BtnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxEditEinheit As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IXLERENDataSet5 As IXLERENDataSet5
    Friend WithEvents EinheitBindingSource As BindingSource
    Friend WithEvents EinheitTableAdapter As IXLERENDataSet5TableAdapters.EinheitTableAdapter
End Class
