<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditBenutzerPasswort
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditBenutzerPasswort))
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSpeichern = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEditPasswort2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditPasswort1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItemPasswort1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemPasswort2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditPasswort2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditPasswort1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemPasswort1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemPasswort2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        '
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.PanelControl1)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditPasswort2)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Controls.Add(Me.TextEditPasswort1)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Location = New System.Drawing.Point(0, 0)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Name = "frmEditMitarbeiterNeuLayoutControl1ConvertedLayout"
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(678, 406, 1370, 812))
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Root = Me.LayoutControlGroup1
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.Size = New System.Drawing.Size(407, 198)
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.TabIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.BtnSpeichern)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 143)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(383, 43)
        Me.PanelControl1.TabIndex = 10
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(262, 6)
        Me.BtnAbbrechen.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(106, 33)
        Me.BtnAbbrechen.TabIndex = 9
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
        Me.BtnSpeichern.Location = New System.Drawing.Point(153, 6)
        Me.BtnSpeichern.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnSpeichern.Name = "BtnSpeichern"
        Me.BtnSpeichern.Size = New System.Drawing.Size(106, 33)
        Me.BtnSpeichern.TabIndex = 8
        Me.BtnSpeichern.Text = "SPEICHERN"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItemPasswort1, Me.LayoutControlItemPasswort2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(407, 198)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 102)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(387, 29)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 131)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(3, 3)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(387, 47)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'TextEditPasswort2
        '
        Me.TextEditPasswort2.Location = New System.Drawing.Point(12, 88)
        Me.TextEditPasswort2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditPasswort2.Name = "TextEditPasswort2"
        Me.TextEditPasswort2.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPasswort2.Size = New System.Drawing.Size(383, 22)
        Me.TextEditPasswort2.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditPasswort2.TabIndex = 7
        '
        'TextEditPasswort1
        '
        Me.TextEditPasswort1.Location = New System.Drawing.Point(12, 37)
        Me.TextEditPasswort1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextEditPasswort1.Name = "TextEditPasswort1"
        Me.TextEditPasswort1.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPasswort1.Size = New System.Drawing.Size(383, 22)
        Me.TextEditPasswort1.StyleController = Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout
        Me.TextEditPasswort1.TabIndex = 7
        '
        'LayoutControlItemPasswort1
        '
        Me.LayoutControlItemPasswort1.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemPasswort1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemPasswort1.Control = Me.TextEditPasswort1
        Me.LayoutControlItemPasswort1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemPasswort1.CustomizationFormText = "Abteilung:"
        Me.LayoutControlItemPasswort1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItemPasswort1.Name = "LayoutControlItemPasswort1"
        Me.LayoutControlItemPasswort1.Size = New System.Drawing.Size(387, 51)
        Me.LayoutControlItemPasswort1.Text = "Passwort:"
        Me.LayoutControlItemPasswort1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemPasswort1.TextSize = New System.Drawing.Size(221, 22)
        '
        'LayoutControlItemPasswort2
        '
        Me.LayoutControlItemPasswort2.AppearanceItemCaption.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItemPasswort2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItemPasswort2.Control = Me.TextEditPasswort2
        Me.LayoutControlItemPasswort2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItemPasswort2.CustomizationFormText = "Abteilung:"
        Me.LayoutControlItemPasswort2.Location = New System.Drawing.Point(0, 51)
        Me.LayoutControlItemPasswort2.Name = "LayoutControlItemPasswort2"
        Me.LayoutControlItemPasswort2.Size = New System.Drawing.Size(387, 51)
        Me.LayoutControlItemPasswort2.Text = "Passwort (wiederholen):"
        Me.LayoutControlItemPasswort2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItemPasswort2.TextSize = New System.Drawing.Size(221, 22)
        '
        'frmEditBenutzerPasswort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 198)
        Me.Controls.Add(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.LargeImage = CType(resources.GetObject("frmEditBenutzerPasswort.IconOptions.LargeImage"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditBenutzerPasswort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PASSWORT ÄNDERN"
        CType(Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmEditMitarbeiterNeuLayoutControl1ConvertedLayout.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditPasswort2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditPasswort1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemPasswort1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemPasswort2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents frmEditMitarbeiterNeuLayoutControl1ConvertedLayout As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEditPasswort2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditPasswort1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemPasswort1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemPasswort2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSpeichern As DevExpress.XtraEditors.SimpleButton
End Class
