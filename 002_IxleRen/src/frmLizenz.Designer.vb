<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLizenz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLizenz))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.lblInfoInhalt = New System.Windows.Forms.Label()
        Me.BtnAnmelden = New DevExpress.XtraEditors.SimpleButton()
        Me.lblModulGARRIBEX2 = New System.Windows.Forms.Label()
        Me.lblModulGARRIBEX = New System.Windows.Forms.Label()
        Me.lblBenutzeranzahl = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSeriennummer = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblLizenznehmer = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFreischaltcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSchliessen = New DevExpress.XtraEditors.SimpleButton()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInfo = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lblInfoInhalt)
        Me.LayoutControl1.Controls.Add(Me.BtnAnmelden)
        Me.LayoutControl1.Controls.Add(Me.lblModulGARRIBEX2)
        Me.LayoutControl1.Controls.Add(Me.lblModulGARRIBEX)
        Me.LayoutControl1.Controls.Add(Me.lblBenutzeranzahl)
        Me.LayoutControl1.Controls.Add(Me.Label4)
        Me.LayoutControl1.Controls.Add(Me.lblSeriennummer)
        Me.LayoutControl1.Controls.Add(Me.Label3)
        Me.LayoutControl1.Controls.Add(Me.lblLizenznehmer)
        Me.LayoutControl1.Controls.Add(Me.Label2)
        Me.LayoutControl1.Controls.Add(Me.txtFreischaltcode)
        Me.LayoutControl1.Controls.Add(Me.Label1)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(2238, 301, 1137, 700))
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(670, 409)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lblInfoInhalt
        '
        Me.lblInfoInhalt.Location = New System.Drawing.Point(10, 205)
        Me.lblInfoInhalt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblInfoInhalt.MaximumSize = New System.Drawing.Size(0, 49)
        Me.lblInfoInhalt.MinimumSize = New System.Drawing.Size(0, 39)
        Me.lblInfoInhalt.Name = "lblInfoInhalt"
        Me.lblInfoInhalt.Size = New System.Drawing.Size(650, 49)
        Me.lblInfoInhalt.TabIndex = 22
        Me.lblInfoInhalt.Text = "Sie können mit Eingabe eines Freischaltcodes zusätzliche Lizenzen freischalten la" &
    "ssen."
        '
        'BtnAnmelden
        '
        Me.BtnAnmelden.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnAnmelden.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAnmelden.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnAnmelden.Appearance.Options.UseBackColor = True
        Me.BtnAnmelden.Appearance.Options.UseFont = True
        Me.BtnAnmelden.Appearance.Options.UseForeColor = True
        Me.BtnAnmelden.Location = New System.Drawing.Point(522, 289)
        Me.BtnAnmelden.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnAnmelden.MaximumSize = New System.Drawing.Size(0, 29)
        Me.BtnAnmelden.MinimumSize = New System.Drawing.Size(0, 29)
        Me.BtnAnmelden.Name = "BtnAnmelden"
        Me.BtnAnmelden.Size = New System.Drawing.Size(131, 29)
        Me.BtnAnmelden.StyleController = Me.LayoutControl1
        Me.BtnAnmelden.TabIndex = 8
        Me.BtnAnmelden.Text = "SENDEN"
        '
        'lblModulGARRIBEX2
        '
        Me.lblModulGARRIBEX2.Location = New System.Drawing.Point(336, 142)
        Me.lblModulGARRIBEX2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblModulGARRIBEX2.MinimumSize = New System.Drawing.Size(0, 39)
        Me.lblModulGARRIBEX2.Name = "lblModulGARRIBEX2"
        Me.lblModulGARRIBEX2.Size = New System.Drawing.Size(324, 39)
        Me.lblModulGARRIBEX2.TabIndex = 20
        '
        'lblModulGARRIBEX
        '
        Me.lblModulGARRIBEX.Location = New System.Drawing.Point(336, 109)
        Me.lblModulGARRIBEX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblModulGARRIBEX.MaximumSize = New System.Drawing.Size(0, 29)
        Me.lblModulGARRIBEX.MinimumSize = New System.Drawing.Size(0, 29)
        Me.lblModulGARRIBEX.Name = "lblModulGARRIBEX"
        Me.lblModulGARRIBEX.Padding = New System.Windows.Forms.Padding(2)
        Me.lblModulGARRIBEX.Size = New System.Drawing.Size(324, 29)
        Me.lblModulGARRIBEX.TabIndex = 19
        Me.lblModulGARRIBEX.Text = "GARRIBEX Content"
        '
        'lblBenutzeranzahl
        '
        Me.lblBenutzeranzahl.Location = New System.Drawing.Point(336, 76)
        Me.lblBenutzeranzahl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBenutzeranzahl.Name = "lblBenutzeranzahl"
        Me.lblBenutzeranzahl.Size = New System.Drawing.Size(324, 29)
        Me.lblBenutzeranzahl.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 76)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.MaximumSize = New System.Drawing.Size(0, 29)
        Me.Label4.MinimumSize = New System.Drawing.Size(0, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(2)
        Me.Label4.Size = New System.Drawing.Size(322, 29)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Benutzeranzahl:"
        '
        'lblSeriennummer
        '
        Me.lblSeriennummer.Location = New System.Drawing.Point(336, 43)
        Me.lblSeriennummer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSeriennummer.Name = "lblSeriennummer"
        Me.lblSeriennummer.Size = New System.Drawing.Size(324, 29)
        Me.lblSeriennummer.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 43)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.MaximumSize = New System.Drawing.Size(0, 29)
        Me.Label3.MinimumSize = New System.Drawing.Size(0, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(2)
        Me.Label3.Size = New System.Drawing.Size(322, 29)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Seriennummer:"
        '
        'lblLizenznehmer
        '
        Me.lblLizenznehmer.Location = New System.Drawing.Point(336, 10)
        Me.lblLizenznehmer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLizenznehmer.Name = "lblLizenznehmer"
        Me.lblLizenznehmer.Size = New System.Drawing.Size(324, 29)
        Me.lblLizenznehmer.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.MaximumSize = New System.Drawing.Size(0, 29)
        Me.Label2.MinimumSize = New System.Drawing.Size(0, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(2)
        Me.Label2.Size = New System.Drawing.Size(322, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Lizenznehmer:"
        '
        'txtFreischaltcode
        '
        Me.txtFreischaltcode.Location = New System.Drawing.Point(102, 289)
        Me.txtFreischaltcode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtFreischaltcode.Name = "txtFreischaltcode"
        Me.txtFreischaltcode.Size = New System.Drawing.Size(406, 25)
        Me.txtFreischaltcode.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 109)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.MaximumSize = New System.Drawing.Size(0, 29)
        Me.Label1.MinimumSize = New System.Drawing.Size(0, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(322, 29)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Modul(e):"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSchliessen)
        Me.PanelControl1.Location = New System.Drawing.Point(10, 354)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.MaximumSize = New System.Drawing.Size(0, 45)
        Me.PanelControl1.MinimumSize = New System.Drawing.Size(0, 45)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(650, 45)
        Me.PanelControl1.TabIndex = 21
        '
        'btnSchliessen
        '
        Me.btnSchliessen.Location = New System.Drawing.Point(542, 3)
        Me.btnSchliessen.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnSchliessen.Name = "btnSchliessen"
        Me.btnSchliessen.Size = New System.Drawing.Size(106, 29)
        Me.btnSchliessen.TabIndex = 12
        Me.btnSchliessen.Text = "SCHLIESSEN"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem1, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem2, Me.LayoutControlItem8, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.lblInfo, Me.EmptySpaceItem3, Me.EmptySpaceItem4})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(670, 409)
        Me.Root.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 311)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 33)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(73, 33)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(654, 33)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.Label2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(326, 33)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.lblLizenznehmer
        Me.LayoutControlItem9.Location = New System.Drawing.Point(326, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(328, 33)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.Label3
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 33)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(326, 33)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.lblSeriennummer
        Me.LayoutControlItem1.Location = New System.Drawing.Point(326, 33)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(328, 33)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.Label4
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(326, 33)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.Label1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 99)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(326, 33)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.lblBenutzeranzahl
        Me.LayoutControlItem11.Location = New System.Drawing.Point(326, 66)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(328, 33)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.lblModulGARRIBEX
        Me.LayoutControlItem12.Location = New System.Drawing.Point(326, 99)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(328, 33)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.lblModulGARRIBEX2
        Me.LayoutControlItem13.Location = New System.Drawing.Point(326, 132)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(328, 43)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.BtnAnmelden
        Me.LayoutControlItem2.Location = New System.Drawing.Point(512, 279)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(106, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 9, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(142, 32)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.PanelControl1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 344)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(654, 49)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtFreischaltcode
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 279)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 29)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(124, 29)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(502, 32)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "Freischaltcode:"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(87, 16)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(502, 279)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 32)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.lblInfoInhalt
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 195)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(24, 43)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(654, 67)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lblInfo
        '
        Me.lblInfo.AllowHotTrack = False
        Me.lblInfo.Location = New System.Drawing.Point(0, 175)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(654, 20)
        Me.lblInfo.Text = "Info:"
        Me.lblInfo.TextSize = New System.Drawing.Size(27, 16)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 132)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(326, 43)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 262)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(73, 17)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(654, 17)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmLizenz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 409)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = CType(resources.GetObject("frmLizenz.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLizenz"
        Me.Text = "LIZENZÜBERSICHT"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtFreischaltcode As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSeriennummer As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblLizenznehmer As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBenutzeranzahl As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblModulGARRIBEX2 As Label
    Friend WithEvents lblModulGARRIBEX As Label
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BtnAnmelden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSchliessen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInfoInhalt As Label
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblInfo As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
