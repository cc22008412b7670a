<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSave))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MemoEditKommentar = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSpeichern = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditDateiname = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditAnzeigename = New DevExpress.XtraEditors.TextEdit()
        Me.DateEditWiederaufnahme = New DevExpress.XtraEditors.DateEdit()
        Me.TextEditWiederaufnahmeDurch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEditWiederaufnahmeDurch1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MemoEditKommentar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEditDateiname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditAnzeigename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditWiederaufnahme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditWiederaufnahme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditWiederaufnahmeDurch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditWiederaufnahmeDurch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(309, 123)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MemoEditKommentar)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.TextEditDateiname)
        Me.LayoutControl1.Controls.Add(Me.TextEditAnzeigename)
        Me.LayoutControl1.Controls.Add(Me.DateEditWiederaufnahme)
        Me.LayoutControl1.Controls.Add(Me.TextEditWiederaufnahmeDurch)
        Me.LayoutControl1.Controls.Add(Me.TextEditWiederaufnahmeDurch1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(873, 515, 975, 600))
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(519, 224)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MemoEditKommentar
        '
        Me.MemoEditKommentar.Location = New System.Drawing.Point(12, 98)
        Me.MemoEditKommentar.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MemoEditKommentar.Name = "MemoEditKommentar"
        Me.MemoEditKommentar.Properties.LinesCount = 5
        Me.MemoEditKommentar.Size = New System.Drawing.Size(495, 72)
        Me.MemoEditKommentar.StyleController = Me.LayoutControl1
        Me.MemoEditKommentar.TabIndex = 9
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.BtnSpeichern)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 174)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(495, 38)
        Me.PanelControl1.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(177, 3)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(91, 29)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "FERTIG"
        Me.SimpleButton1.Visible = False
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(400, 3)
        Me.BtnAbbrechen.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(91, 29)
        Me.BtnAbbrechen.TabIndex = 7
        Me.BtnAbbrechen.Text = "ABBRECHEN"
        '
        'BtnSpeichern
        '
        Me.BtnSpeichern.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnSpeichern.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnSpeichern.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnSpeichern.Appearance.Options.UseBackColor = True
        Me.BtnSpeichern.Appearance.Options.UseFont = True
        Me.BtnSpeichern.Appearance.Options.UseForeColor = True
        Me.BtnSpeichern.Location = New System.Drawing.Point(3, 3)
        Me.BtnSpeichern.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnSpeichern.Name = "BtnSpeichern"
        Me.BtnSpeichern.Size = New System.Drawing.Size(91, 29)
        Me.BtnSpeichern.TabIndex = 6
        Me.BtnSpeichern.Text = "SPEICHERN"
        '
        'TextEditDateiname
        '
        Me.TextEditDateiname.Location = New System.Drawing.Point(110, 12)
        Me.TextEditDateiname.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditDateiname.Name = "TextEditDateiname"
        Me.TextEditDateiname.Size = New System.Drawing.Size(397, 20)
        Me.TextEditDateiname.StyleController = Me.LayoutControl1
        Me.TextEditDateiname.TabIndex = 4
        '
        'TextEditAnzeigename
        '
        Me.TextEditAnzeigename.Location = New System.Drawing.Point(110, 36)
        Me.TextEditAnzeigename.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditAnzeigename.Name = "TextEditAnzeigename"
        Me.TextEditAnzeigename.Size = New System.Drawing.Size(397, 20)
        Me.TextEditAnzeigename.StyleController = Me.LayoutControl1
        Me.TextEditAnzeigename.TabIndex = 4
        '
        'DateEditWiederaufnahme
        '
        Me.DateEditWiederaufnahme.EditValue = Nothing
        Me.DateEditWiederaufnahme.Location = New System.Drawing.Point(110, 60)
        Me.DateEditWiederaufnahme.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DateEditWiederaufnahme.Name = "DateEditWiederaufnahme"
        Me.DateEditWiederaufnahme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditWiederaufnahme.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditWiederaufnahme.Size = New System.Drawing.Size(148, 20)
        Me.DateEditWiederaufnahme.StyleController = Me.LayoutControl1
        Me.DateEditWiederaufnahme.TabIndex = 5
        '
        'TextEditWiederaufnahmeDurch
        '
        Me.TextEditWiederaufnahmeDurch.Location = New System.Drawing.Point(298, 60)
        Me.TextEditWiederaufnahmeDurch.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditWiederaufnahmeDurch.Name = "TextEditWiederaufnahmeDurch"
        Me.TextEditWiederaufnahmeDurch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEditWiederaufnahmeDurch.Properties.DropDownRows = 2
        Me.TextEditWiederaufnahmeDurch.Properties.PopupSizeable = True
        Me.TextEditWiederaufnahmeDurch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TextEditWiederaufnahmeDurch.Size = New System.Drawing.Size(84, 20)
        Me.TextEditWiederaufnahmeDurch.StyleController = Me.LayoutControl1
        Me.TextEditWiederaufnahmeDurch.TabIndex = 4
        '
        'TextEditWiederaufnahmeDurch1
        '
        Me.TextEditWiederaufnahmeDurch1.Location = New System.Drawing.Point(438, 60)
        Me.TextEditWiederaufnahmeDurch1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditWiederaufnahmeDurch1.Name = "TextEditWiederaufnahmeDurch1"
        Me.TextEditWiederaufnahmeDurch1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEditWiederaufnahmeDurch1.Properties.DropDownRows = 2
        Me.TextEditWiederaufnahmeDurch1.Properties.PopupSizeable = True
        Me.TextEditWiederaufnahmeDurch1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TextEditWiederaufnahmeDurch1.Size = New System.Drawing.Size(69, 20)
        Me.TextEditWiederaufnahmeDurch1.StyleController = Me.LayoutControl1
        Me.TextEditWiederaufnahmeDurch1.TabIndex = 4
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(519, 224)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextEditDateiname
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(499, 24)
        Me.LayoutControlItem1.Text = "Dateiname:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextEditAnzeigename
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(499, 24)
        Me.LayoutControlItem2.Text = "Anzeigename:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.DateEditWiederaufnahme
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(250, 22)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(250, 22)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(250, 22)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "Wiederaufnahme:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PanelControl1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 162)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(499, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.TextEditWiederaufnahmeDurch
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(250, 48)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(150, 0)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(100, 22)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(124, 22)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "durch:"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.MemoEditKommentar
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 70)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(499, 92)
        Me.LayoutControlItem6.Text = "Kommentar:"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.TextEditWiederaufnahmeDurch1
        Me.LayoutControlItem7.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(374, 48)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(100, 22)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(125, 22)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "Intervall:"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem7.TextToControlDistance = 8
        '
        'FrmSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 224)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.LargeImage = CType(resources.GetObject("FrmSave.IconOptions.LargeImage"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WIEDERAUFNAHME DATUM / KOMMENTAR ÄNDERN"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MemoEditKommentar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TextEditDateiname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditAnzeigename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditWiederaufnahme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditWiederaufnahme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditWiederaufnahmeDurch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditWiederaufnahmeDurch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEditDateiname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditAnzeigename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEditWiederaufnahme As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSpeichern As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEditKommentar As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEditWiederaufnahmeDurch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEditWiederaufnahmeDurch1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
End Class
