<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditGesellschaft
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditGesellschaft))
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout = New DevExpress.XtraLayout.LayoutControl()
        Me.TextEditOrt = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEditNotiz = New DevExpress.XtraEditors.MemoEdit()
        Me.TextEditStrasse = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditEMail = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditName = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditPLZ = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditBranche = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEditBenutzer = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.IxleRenDataSet1 = New IXLERENDataSet()
        Me.TextEditTel = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditFax = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItemEMAIL = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemBranche = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemPLZ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemNoziz = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItemName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemStrasse = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemBenutzer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemTel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemFax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItemOrt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IXLERENDataSet = New IXLERENDataSet()
        Me.BenutzerTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.BenutzerTableAdapter()
        Me.benutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IXLERENDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.SuspendLayout()
        CType(Me.TextEditOrt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditNotiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditStrasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEditEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditBranche.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditBenutzer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemEMAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemBranche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemPLZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemNoziz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemStrasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemBenutzer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemOrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.benutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        '
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditOrt)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.MemoEditNotiz)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditStrasse)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.PanelControl1)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditEMail)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditName)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditPLZ)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditBranche)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.ComboBoxEditBenutzer)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditTel)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditFax)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Location = New System.Drawing.Point(0, 0)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Name = "frmEditMitarbeiterNeuLayoutControl1ConvertedLayout"
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(678, 406, 1370, 812)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Root = Me.LayoutControlGroup1
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Size = New System.Drawing.Size(1246, 707)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.TabIndex = 5
        '
        'TextEditOrt
        '
        Me.TextEditOrt.EditValue = ""
        Me.TextEditOrt.Location = New System.Drawing.Point(930, 110)
        Me.TextEditOrt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditOrt.Name = "TextEditOrt"
        Me.TextEditOrt.Size = New System.Drawing.Size(298, 26)
        Me.TextEditOrt.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditOrt.TabIndex = 15
        '
        'MemoEditNotiz
        '
        Me.MemoEditNotiz.Location = New System.Drawing.Point(332, 299)
        Me.MemoEditNotiz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemoEditNotiz.Name = "MemoEditNotiz"
        Me.MemoEditNotiz.Properties.LinesCount = 10
        Me.MemoEditNotiz.Size = New System.Drawing.Size(896, 229)
        Me.MemoEditNotiz.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.MemoEditNotiz.TabIndex = 14
        '
        'TextEditStrasse
        '
        Me.TextEditStrasse.Location = New System.Drawing.Point(18, 110)
        Me.TextEditStrasse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditStrasse.Name = "TextEditStrasse"
        Me.TextEditStrasse.Size = New System.Drawing.Size(585, 26)
        Me.TextEditStrasse.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditStrasse.TabIndex = 11
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.BtnNew)
        Me.PanelControl1.Location = New System.Drawing.Point(18, 534)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1210, 155)
        Me.PanelControl1.TabIndex = 10
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Location = New System.Drawing.Point(362, 18)
        Me.btnAbbrechen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(136, 37)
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
        Me.BtnNew.Location = New System.Drawing.Point(190, 18)
        Me.BtnNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(136, 37)
        Me.BtnNew.TabIndex = 9
        Me.BtnNew.Text = "SPEICHERN"
        '
        'TextEditEMail
        '
        Me.TextEditEMail.Location = New System.Drawing.Point(624, 236)
        Me.TextEditEMail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditEMail.Name = "TextEditEMail"
        Me.TextEditEMail.Size = New System.Drawing.Size(604, 26)
        Me.TextEditEMail.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditEMail.TabIndex = 9
        '
        'TextEditName
        '
        Me.TextEditName.Location = New System.Drawing.Point(18, 48)
        Me.TextEditName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditName.Name = "TextEditName"
        Me.TextEditName.Size = New System.Drawing.Size(585, 26)
        Me.TextEditName.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditName.TabIndex = 8
        '
        'TextEditPLZ
        '
        Me.TextEditPLZ.Location = New System.Drawing.Point(624, 110)
        Me.TextEditPLZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditPLZ.Name = "TextEditPLZ"
        Me.TextEditPLZ.Size = New System.Drawing.Size(300, 26)
        Me.TextEditPLZ.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditPLZ.TabIndex = 7
        '
        'TextEditBranche
        '
        Me.TextEditBranche.Location = New System.Drawing.Point(624, 48)
        Me.TextEditBranche.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditBranche.Name = "TextEditBranche"
        Me.TextEditBranche.Size = New System.Drawing.Size(604, 26)
        Me.TextEditBranche.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditBranche.TabIndex = 6
        '
        'ComboBoxEditBenutzer
        '
        Me.ComboBoxEditBenutzer.EditValue = ""
        Me.ComboBoxEditBenutzer.Location = New System.Drawing.Point(18, 236)
        Me.ComboBoxEditBenutzer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEditBenutzer.Name = "ComboBoxEditBenutzer"
        Me.ComboBoxEditBenutzer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditBenutzer.Properties.DataSource = Me.benutzerBindingSource
        Me.ComboBoxEditBenutzer.Properties.DisplayMember = "Anmeldung"
        Me.ComboBoxEditBenutzer.Properties.ValueMember = "Id"
        Me.ComboBoxEditBenutzer.Size = New System.Drawing.Size(585, 26)
        Me.ComboBoxEditBenutzer.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.ComboBoxEditBenutzer.TabIndex = 12
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextEditTel
        '
        Me.TextEditTel.Location = New System.Drawing.Point(18, 174)
        Me.TextEditTel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditTel.Name = "TextEditTel"
        Me.TextEditTel.Size = New System.Drawing.Size(585, 26)
        Me.TextEditTel.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditTel.TabIndex = 11
        '
        'TextEditFax
        '
        Me.TextEditFax.Location = New System.Drawing.Point(624, 174)
        Me.TextEditFax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEditFax.Name = "TextEditFax"
        Me.TextEditFax.Size = New System.Drawing.Size(604, 26)
        Me.TextEditFax.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditFax.TabIndex = 11
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItemEMAIL, Me.LayoutControlItem2, Me.LayoutControlItemBranche, Me.LayoutControlItemPLZ, Me.LayoutControlItemNoziz, Me.EmptySpaceItem1, Me.LayoutControlItemName, Me.LayoutControlItemStrasse, Me.LayoutControlItemBenutzer, Me.LayoutControlItemTel, Me.LayoutControlItemFax, Me.EmptySpaceItem3, Me.LayoutControlItemOrt})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1246, 707)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItemEMAIL
        '
        Me.LayoutControlItemEMAIL.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemEMAIL.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemEMAIL.Control = Me.TextEditEMail
        Me.LayoutControlItemEMAIL.Location = New System.Drawing.Point(606, 188)
        Me.LayoutControlItemEMAIL.Name = "LayoutControlItemEMAIL"
        Me.LayoutControlItemEMAIL.Size = New System.Drawing.Size(610, 62)
        Me.LayoutControlItemEMAIL.Text = "E-Mail:"
        Me.LayoutControlItemEMAIL.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemEMAIL.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 516)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(49, 23)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1216, 161)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItemBranche
        '
        Me.LayoutControlItemBranche.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemBranche.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemBranche.Control = Me.TextEditBranche
        Me.LayoutControlItemBranche.Location = New System.Drawing.Point(606, 0)
        Me.LayoutControlItemBranche.Name = "LayoutControlItemBranche"
        Me.LayoutControlItemBranche.Size = New System.Drawing.Size(610, 62)
        Me.LayoutControlItemBranche.Text = "Branche:"
        Me.LayoutControlItemBranche.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemBranche.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItemPLZ
        '
        Me.LayoutControlItemPLZ.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemPLZ.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemPLZ.Control = Me.TextEditPLZ
        Me.LayoutControlItemPLZ.Location = New System.Drawing.Point(606, 62)
        Me.LayoutControlItemPLZ.Name = "LayoutControlItemPLZ"
        Me.LayoutControlItemPLZ.Size = New System.Drawing.Size(306, 62)
        Me.LayoutControlItemPLZ.Text = "PLZ:"
        Me.LayoutControlItemPLZ.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemPLZ.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItemNoziz
        '
        Me.LayoutControlItemNoziz.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemNoziz.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemNoziz.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItemNoziz.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItemNoziz.Control = Me.MemoEditNotiz
        Me.LayoutControlItemNoziz.Location = New System.Drawing.Point(0, 281)
        Me.LayoutControlItemNoziz.MinSize = New System.Drawing.Size(46, 9)
        Me.LayoutControlItemNoziz.Name = "LayoutControlItemNoziz"
        Me.LayoutControlItemNoziz.Size = New System.Drawing.Size(1216, 235)
        Me.LayoutControlItemNoziz.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItemNoziz.Text = "Notiz:"
        Me.LayoutControlItemNoziz.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItemNoziz.TextSize = New System.Drawing.Size(296, 26)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 250)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1216, 31)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItemName
        '
        Me.LayoutControlItemName.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemName.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemName.Control = Me.TextEditName
        Me.LayoutControlItemName.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItemName.Name = "LayoutControlItemName"
        Me.LayoutControlItemName.Size = New System.Drawing.Size(591, 62)
        Me.LayoutControlItemName.Text = "Name:"
        Me.LayoutControlItemName.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemName.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItemStrasse
        '
        Me.LayoutControlItemStrasse.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemStrasse.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemStrasse.Control = Me.TextEditStrasse
        Me.LayoutControlItemStrasse.CustomizationFormText = "Strasse und Hausnummer:"
        Me.LayoutControlItemStrasse.Location = New System.Drawing.Point(0, 62)
        Me.LayoutControlItemStrasse.Name = "LayoutControlItemStrasse"
        Me.LayoutControlItemStrasse.Size = New System.Drawing.Size(591, 62)
        Me.LayoutControlItemStrasse.Text = "Strasse und Hausnummer:"
        Me.LayoutControlItemStrasse.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemStrasse.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItemBenutzer
        '
        Me.LayoutControlItemBenutzer.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemBenutzer.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemBenutzer.Control = Me.ComboBoxEditBenutzer
        Me.LayoutControlItemBenutzer.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlItemBenutzer.Name = "LayoutControlItemBenutzer"
        Me.LayoutControlItemBenutzer.Size = New System.Drawing.Size(591, 62)
        Me.LayoutControlItemBenutzer.Text = "Benutzer:"
        Me.LayoutControlItemBenutzer.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemBenutzer.TextSize = New System.Drawing.Size(296, 26)
        '
        'LayoutControlItemTel
        '
        Me.LayoutControlItemTel.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemTel.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemTel.Control = Me.TextEditTel
        Me.LayoutControlItemTel.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemTel.CustomizationFormText = "Strasse:"
        Me.LayoutControlItemTel.Location = New System.Drawing.Point(0, 124)
        Me.LayoutControlItemTel.Name = "LayoutControlItemTel"
        Me.LayoutControlItemTel.Size = New System.Drawing.Size(591, 64)
        Me.LayoutControlItemTel.Text = "Tel:"
        Me.LayoutControlItemTel.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemTel.TextSize = New System.Drawing.Size(296, 28)
        '
        'LayoutControlItemFax
        '
        Me.LayoutControlItemFax.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemFax.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemFax.Control = Me.TextEditFax
        Me.LayoutControlItemFax.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemFax.CustomizationFormText = "Strasse:"
        Me.LayoutControlItemFax.Location = New System.Drawing.Point(606, 124)
        Me.LayoutControlItemFax.Name = "LayoutControlItemFax"
        Me.LayoutControlItemFax.Size = New System.Drawing.Size(610, 64)
        Me.LayoutControlItemFax.Text = "Fax:"
        Me.LayoutControlItemFax.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemFax.TextSize = New System.Drawing.Size(296, 28)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(591, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(15, 250)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItemOrt
        '
        Me.LayoutControlItemOrt.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemOrt.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemOrt.Control = Me.TextEditOrt
        Me.LayoutControlItemOrt.CustomizationFormText = "Ort:"
        Me.LayoutControlItemOrt.Location = New System.Drawing.Point(912, 62)
        Me.LayoutControlItemOrt.MinSize = New System.Drawing.Size(210, 35)
        Me.LayoutControlItemOrt.Name = "LayoutControlItemOrt"
        Me.LayoutControlItemOrt.Size = New System.Drawing.Size(304, 62)
        Me.LayoutControlItemOrt.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItemOrt.Text = "Ort:"
        Me.LayoutControlItemOrt.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemOrt.TextSize = New System.Drawing.Size(296, 26)
        '
        'IXLERENDataSet
        '
        Me.IXLERENDataSet.DataSetName = "IXLERENDataSet"
        Me.IXLERENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BenutzerTableAdapter1
        '
        Me.BenutzerTableAdapter1.ClearBeforeFill = True
        '
        'benutzerBindingSource
        '
        Me.benutzerBindingSource.DataMember = "Benutzer"
        Me.benutzerBindingSource.DataSource = Me.IxleRenDataSet1
        Me.benutzerBindingSource.Sort = ""
        '
        'IXLERENDataSetBindingSource
        '
        Me.IXLERENDataSetBindingSource.DataSource = Me.IXLERENDataSet
        Me.IXLERENDataSetBindingSource.Position = 0
        '
        'frmEditGesellschaft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(1246, 707)
        Me.Controls.Add(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmEditGesellschaft.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditGesellschaft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GESELLSCHAFT"
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.ResumeLayout(False)
        CType(Me.TextEditOrt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditNotiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditStrasse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TextEditEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditPLZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditBranche.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditBenutzer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemEMAIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemBranche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemPLZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemNoziz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemStrasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemBenutzer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemOrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.benutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmEditMitarbeiterNeuLayoutControl1ConvertedLayout As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents MemoEditNotiz As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TextEditStrasse As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditEMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditPLZ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditBranche As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEditBenutzer As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItemEMAIL As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemBranche As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemPLZ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemStrasse As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemBenutzer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemNoziz As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IXLERENDataSet As IXLERENDataSet
    Friend WithEvents IXLERENDataSetBindingSource As BindingSource
    Friend WithEvents benutzerBindingSource As BindingSource
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents BenutzerTableAdapter1 As IxleRen.IXLERENDataSetTableAdapters.BenutzerTableAdapter
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEditTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemTel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemFax As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditOrt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItemOrt As DevExpress.XtraLayout.LayoutControlItem
End Class
