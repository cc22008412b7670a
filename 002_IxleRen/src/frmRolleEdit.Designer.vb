<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRolleEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRolleEdit))
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CheckEditArbeitshilfenBearbeitenUebersicht = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditDashboard = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditServerEinstellen = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditArbeitshilfenZuordnen = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEditIxleRenBearbeiten = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditArbeitshilfenBearbeiten = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditGARRIBEXInhaltVerwalten = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditBenutzerVerwalten = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEditRollenNamen = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEditRollenVerwalten = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditIxleRenVerwalten = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CheckEditWiederaufnahmeAendern = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CheckEditArbeitshilfenBearbeitenUebersicht.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditDashboard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditServerEinstellen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditArbeitshilfenZuordnen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CheckEditIxleRenBearbeiten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditArbeitshilfenBearbeiten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditGARRIBEXInhaltVerwalten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditBenutzerVerwalten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditRollenNamen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditRollenVerwalten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditIxleRenVerwalten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditWiederaufnahmeAendern.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.LayoutControl1)
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.Root
        Me.DataLayoutControl1.Size = New System.Drawing.Size(1024, 445)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CheckEditWiederaufnahmeAendern)
        Me.LayoutControl1.Controls.Add(Me.CheckEditArbeitshilfenBearbeitenUebersicht)
        Me.LayoutControl1.Controls.Add(Me.CheckEditDashboard)
        Me.LayoutControl1.Controls.Add(Me.CheckEditServerEinstellen)
        Me.LayoutControl1.Controls.Add(Me.CheckEditArbeitshilfenZuordnen)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.CheckEditIxleRenBearbeiten)
        Me.LayoutControl1.Controls.Add(Me.CheckEditArbeitshilfenBearbeiten)
        Me.LayoutControl1.Controls.Add(Me.CheckEditGARRIBEXInhaltVerwalten)
        Me.LayoutControl1.Controls.Add(Me.CheckEditBenutzerVerwalten)
        Me.LayoutControl1.Controls.Add(Me.TextEditRollenNamen)
        Me.LayoutControl1.Controls.Add(Me.CheckEditRollenVerwalten)
        Me.LayoutControl1.Controls.Add(Me.CheckEditIxleRenVerwalten)
        Me.LayoutControl1.Location = New System.Drawing.Point(12, 12)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1651, 104, 1137, 700)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1000, 421)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CheckEditArbeitshilfenBearbeitenUebersicht
        '
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.Location = New System.Drawing.Point(498, 85)
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.Name = "CheckEditArbeitshilfenBearbeitenUebersicht"
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.Properties.Caption = "Ansicht Arbeitshilfen Übersicht"
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.Size = New System.Drawing.Size(490, 27)
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.StyleController = Me.LayoutControl1
        Me.CheckEditArbeitshilfenBearbeitenUebersicht.TabIndex = 16
        '
        'CheckEditDashboard
        '
        Me.CheckEditDashboard.Location = New System.Drawing.Point(498, 147)
        Me.CheckEditDashboard.Name = "CheckEditDashboard"
        Me.CheckEditDashboard.Properties.Caption = "Ansicht Dashboard"
        Me.CheckEditDashboard.Size = New System.Drawing.Size(490, 27)
        Me.CheckEditDashboard.StyleController = Me.LayoutControl1
        Me.CheckEditDashboard.TabIndex = 15
        '
        'CheckEditServerEinstellen
        '
        Me.CheckEditServerEinstellen.Location = New System.Drawing.Point(12, 85)
        Me.CheckEditServerEinstellen.Name = "CheckEditServerEinstellen"
        Me.CheckEditServerEinstellen.Properties.Caption = "Ändern der Servereinstellungen erlauben"
        Me.CheckEditServerEinstellen.Size = New System.Drawing.Size(428, 27)
        Me.CheckEditServerEinstellen.StyleController = Me.LayoutControl1
        Me.CheckEditServerEinstellen.TabIndex = 14
        '
        'CheckEditArbeitshilfenZuordnen
        '
        Me.CheckEditArbeitshilfenZuordnen.Location = New System.Drawing.Point(12, 281)
        Me.CheckEditArbeitshilfenZuordnen.Name = "CheckEditArbeitshilfenZuordnen"
        Me.CheckEditArbeitshilfenZuordnen.Properties.Caption = "Arbeitshilfen zuordnen"
        Me.CheckEditArbeitshilfenZuordnen.Size = New System.Drawing.Size(976, 27)
        Me.CheckEditArbeitshilfenZuordnen.StyleController = Me.LayoutControl1
        Me.CheckEditArbeitshilfenZuordnen.TabIndex = 12
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl1.Controls.Add(Me.btnNew)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 349)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.PanelControl1.MinimumSize = New System.Drawing.Size(0, 60)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(976, 60)
        Me.PanelControl1.TabIndex = 11
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(773, 12)
        Me.BtnAbbrechen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(136, 40)
        Me.BtnAbbrechen.TabIndex = 12
        Me.BtnAbbrechen.Text = "ABBRECHEN"
        '
        'btnNew
        '
        Me.btnNew.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnNew.Appearance.Options.UseBackColor = True
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Appearance.Options.UseForeColor = True
        Me.btnNew.Location = New System.Drawing.Point(616, 12)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(136, 40)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = "SPEICHERN"
        '
        'CheckEditIxleRenBearbeiten
        '
        Me.CheckEditIxleRenBearbeiten.Location = New System.Drawing.Point(12, 219)
        Me.CheckEditIxleRenBearbeiten.Name = "CheckEditIxleRenBearbeiten"
        Me.CheckEditIxleRenBearbeiten.Properties.Caption = "GARRIBEX Board bearbeiten"
        Me.CheckEditIxleRenBearbeiten.Size = New System.Drawing.Size(976, 27)
        Me.CheckEditIxleRenBearbeiten.StyleController = Me.LayoutControl1
        Me.CheckEditIxleRenBearbeiten.TabIndex = 9
        '
        'CheckEditArbeitshilfenBearbeiten
        '
        Me.CheckEditArbeitshilfenBearbeiten.Location = New System.Drawing.Point(498, 116)
        Me.CheckEditArbeitshilfenBearbeiten.Name = "CheckEditArbeitshilfenBearbeiten"
        Me.CheckEditArbeitshilfenBearbeiten.Properties.Caption = "Ansicht Arbeitshilfen bearbeiten"
        Me.CheckEditArbeitshilfenBearbeiten.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CheckEditArbeitshilfenBearbeiten.Size = New System.Drawing.Size(490, 27)
        Me.CheckEditArbeitshilfenBearbeiten.StyleController = Me.LayoutControl1
        Me.CheckEditArbeitshilfenBearbeiten.TabIndex = 8
        '
        'CheckEditGARRIBEXInhaltVerwalten
        '
        Me.CheckEditGARRIBEXInhaltVerwalten.Location = New System.Drawing.Point(12, 188)
        Me.CheckEditGARRIBEXInhaltVerwalten.Name = "CheckEditGARRIBEXInhaltVerwalten"
        Me.CheckEditGARRIBEXInhaltVerwalten.Properties.Caption = "GARRIBEX Inhalt verwalten"
        Me.CheckEditGARRIBEXInhaltVerwalten.Size = New System.Drawing.Size(428, 27)
        Me.CheckEditGARRIBEXInhaltVerwalten.StyleController = Me.LayoutControl1
        Me.CheckEditGARRIBEXInhaltVerwalten.TabIndex = 7
        '
        'CheckEditBenutzerVerwalten
        '
        Me.CheckEditBenutzerVerwalten.Location = New System.Drawing.Point(12, 116)
        Me.CheckEditBenutzerVerwalten.Name = "CheckEditBenutzerVerwalten"
        Me.CheckEditBenutzerVerwalten.Properties.Caption = "Benutzer verwalten"
        Me.CheckEditBenutzerVerwalten.Size = New System.Drawing.Size(428, 27)
        Me.CheckEditBenutzerVerwalten.StyleController = Me.LayoutControl1
        Me.CheckEditBenutzerVerwalten.TabIndex = 6
        '
        'TextEditRollenNamen
        '
        Me.TextEditRollenNamen.Location = New System.Drawing.Point(139, 12)
        Me.TextEditRollenNamen.Name = "TextEditRollenNamen"
        Me.TextEditRollenNamen.Size = New System.Drawing.Size(849, 26)
        Me.TextEditRollenNamen.StyleController = Me.LayoutControl1
        Me.TextEditRollenNamen.TabIndex = 4
        '
        'CheckEditRollenVerwalten
        '
        Me.CheckEditRollenVerwalten.Location = New System.Drawing.Point(12, 147)
        Me.CheckEditRollenVerwalten.Name = "CheckEditRollenVerwalten"
        Me.CheckEditRollenVerwalten.Properties.Caption = "Rollen verwalten"
        Me.CheckEditRollenVerwalten.Size = New System.Drawing.Size(428, 27)
        Me.CheckEditRollenVerwalten.StyleController = Me.LayoutControl1
        Me.CheckEditRollenVerwalten.TabIndex = 5
        '
        'CheckEditIxleRenVerwalten
        '
        Me.CheckEditIxleRenVerwalten.Location = New System.Drawing.Point(12, 250)
        Me.CheckEditIxleRenVerwalten.Name = "CheckEditIxleRenVerwalten"
        Me.CheckEditIxleRenVerwalten.Properties.Caption = "GARRIBEX Board verwalten"
        Me.CheckEditIxleRenVerwalten.Size = New System.Drawing.Size(976, 27)
        Me.CheckEditIxleRenVerwalten.StyleController = Me.LayoutControl1
        Me.CheckEditIxleRenVerwalten.TabIndex = 9
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem8, Me.EmptySpaceItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.EmptySpaceItem4, Me.SimpleLabelItem1, Me.EmptySpaceItem5, Me.LayoutControlItem9, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem10, Me.EmptySpaceItem2, Me.EmptySpaceItem6, Me.LayoutControlItem14})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1000, 421)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextEditRollenNamen
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(980, 30)
        Me.LayoutControlItem2.Text = "Rollenname:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(115, 19)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.PanelControl1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 337)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(980, 64)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 300)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(980, 37)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CheckEditBenutzerVerwalten
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(432, 31)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CheckEditGARRIBEXInhaltVerwalten
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 176)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(432, 31)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CheckEditIxleRenBearbeiten
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 207)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(980, 31)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(980, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 40)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(980, 23)
        Me.SimpleLabelItem1.Text = "Berechtigungen:"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(115, 19)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 63)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(980, 10)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.CheckEditArbeitshilfenZuordnen
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 269)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(980, 31)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CheckEditServerEinstellen
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(432, 31)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.CheckEditIxleRenVerwalten
        Me.LayoutControlItem12.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 238)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(980, 31)
        Me.LayoutControlItem12.Text = "LayoutControlItem7"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.CheckEditArbeitshilfenBearbeitenUebersicht
        Me.LayoutControlItem13.Location = New System.Drawing.Point(486, 73)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(494, 31)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 166)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(980, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CheckEditRollenVerwalten
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 135)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(432, 31)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CheckEditArbeitshilfenBearbeiten
        Me.LayoutControlItem6.Location = New System.Drawing.Point(486, 104)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(494, 31)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.CheckEditDashboard
        Me.LayoutControlItem10.Location = New System.Drawing.Point(486, 135)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(494, 31)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(432, 73)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(54, 93)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1024, 445)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LayoutControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1004, 425)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'CheckEditWiederaufnahmeAendern
        '
        Me.CheckEditWiederaufnahmeAendern.Location = New System.Drawing.Point(498, 188)
        Me.CheckEditWiederaufnahmeAendern.Name = "CheckEditWiederaufnahmeAendern"
        Me.CheckEditWiederaufnahmeAendern.Properties.Caption = "Wiederaufnahme Datum ändern"
        Me.CheckEditWiederaufnahmeAendern.Size = New System.Drawing.Size(490, 27)
        Me.CheckEditWiederaufnahmeAendern.StyleController = Me.LayoutControl1
        Me.CheckEditWiederaufnahmeAendern.TabIndex = 17
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.CheckEditWiederaufnahmeAendern
        Me.LayoutControlItem14.Location = New System.Drawing.Point(486, 176)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(494, 31)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(432, 176)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(54, 31)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmRolleEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 445)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.IconOptions.LargeImage = CType(resources.GetObject("frmRolleEdit.IconOptions.LargeImage"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRolleEdit"
        Me.Text = "ROLLE BEARBEITEN"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CheckEditArbeitshilfenBearbeitenUebersicht.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditDashboard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditServerEinstellen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditArbeitshilfenZuordnen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.CheckEditIxleRenBearbeiten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditArbeitshilfenBearbeiten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditGARRIBEXInhaltVerwalten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditBenutzerVerwalten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditRollenNamen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditRollenVerwalten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditIxleRenVerwalten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditWiederaufnahmeAendern.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CheckEditIxleRenBearbeiten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditArbeitshilfenBearbeiten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditGARRIBEXInhaltVerwalten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditBenutzerVerwalten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEditRollenNamen As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEditRollenVerwalten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CheckEditArbeitshilfenZuordnen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEditServerEinstellen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEditDashboard As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEditIxleRenVerwalten As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEditArbeitshilfenBearbeitenUebersicht As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEditWiederaufnahmeAendern As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
End Class
