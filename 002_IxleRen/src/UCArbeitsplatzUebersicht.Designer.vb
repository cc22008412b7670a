<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCArbeitsplatzUebersicht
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
        Me.PanelControlKopf = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControlTitel = New DevExpress.XtraEditors.LabelControl()
        Me.BtnAktualisieren = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExportieren = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlUebersicht = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.GridViewUebersicht = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProzess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnzeigename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colErstelltvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistFreigegeben = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWiederaufnahmeam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWiederaufnahmevon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrolleam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrollevon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.View_TreeviewArbeitsplatzTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_TreeviewArbeitsplatzTableAdapter()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemOeffnen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemHistorie = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExportieren = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAktualisieren = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.PanelControlKopf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlKopf.SuspendLayout()
        CType(Me.GridControlUebersicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUebersicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControlKopf
        '
        Me.PanelControlKopf.Controls.Add(Me.LabelControlTitel)
        Me.PanelControlKopf.Controls.Add(Me.BtnAktualisieren)
        Me.PanelControlKopf.Controls.Add(Me.BtnExportieren)
        Me.PanelControlKopf.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControlKopf.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlKopf.Name = "PanelControlKopf"
        Me.PanelControlKopf.Size = New System.Drawing.Size(1400, 44)
        Me.PanelControlKopf.TabIndex = 1
        '
        'LabelControlTitel
        '
        Me.LabelControlTitel.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlTitel.Location = New System.Drawing.Point(8, 12)
        Me.LabelControlTitel.Name = "LabelControlTitel"
        Me.LabelControlTitel.Size = New System.Drawing.Size(700, 20)
        Me.LabelControlTitel.TabIndex = 0
        Me.LabelControlTitel.Text = "Übersicht aller Arbeitspapiere"
        '
        'BtnAktualisieren
        '
        Me.BtnAktualisieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAktualisieren.Location = New System.Drawing.Point(1120, 7)
        Me.BtnAktualisieren.Name = "BtnAktualisieren"
        Me.BtnAktualisieren.Size = New System.Drawing.Size(130, 29)
        Me.BtnAktualisieren.TabIndex = 1
        Me.BtnAktualisieren.Text = "AKTUALISIEREN"
        '
        'BtnExportieren
        '
        Me.BtnExportieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExportieren.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnExportieren.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnExportieren.Appearance.Options.UseBackColor = True
        Me.BtnExportieren.Appearance.Options.UseFont = True
        Me.BtnExportieren.Appearance.Options.UseForeColor = True
        Me.BtnExportieren.Location = New System.Drawing.Point(1260, 7)
        Me.BtnExportieren.Name = "BtnExportieren"
        Me.BtnExportieren.Size = New System.Drawing.Size(130, 29)
        Me.BtnExportieren.TabIndex = 2
        Me.BtnExportieren.Text = "EXPORTIEREN"
        '
        'GridControlUebersicht
        '
        Me.GridControlUebersicht.DataMember = "View_TreeviewArbeitsplatz"
        Me.GridControlUebersicht.DataSource = Me.IxleRenDataSet1
        Me.GridControlUebersicht.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlUebersicht.Location = New System.Drawing.Point(0, 44)
        Me.GridControlUebersicht.MainView = Me.GridViewUebersicht
        Me.GridControlUebersicht.Name = "GridControlUebersicht"
        Me.GridControlUebersicht.Size = New System.Drawing.Size(1400, 756)
        Me.GridControlUebersicht.TabIndex = 0
        Me.GridControlUebersicht.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUebersicht})
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewUebersicht
        '
        Me.GridViewUebersicht.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colProzess, Me.colAnzeigename, Me.colVersion, Me.colErstelltvon, Me.colistFreigegeben, Me.colletzteAenderungam, Me.colletzteAenderungvon, Me.colWiederaufnahmeam, Me.colWiederaufnahmevon, Me.colKontrolleam, Me.colKontrollevon, Me.colKommentar})
        Me.GridViewUebersicht.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewUebersicht.GridControl = Me.GridControlUebersicht
        Me.GridViewUebersicht.Name = "GridViewUebersicht"
        Me.GridViewUebersicht.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewUebersicht.OptionsBehavior.Editable = False
        Me.GridViewUebersicht.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewUebersicht.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colProzess
        '
        Me.colProzess.Caption = "Prozess"
        Me.colProzess.FieldName = "Prozess"
        Me.colProzess.GroupIndex = 0
        Me.colProzess.Name = "colProzess"
        Me.colProzess.Visible = True
        Me.colProzess.VisibleIndex = 0
        Me.colProzess.Width = 200
        '
        'colAnzeigename
        '
        Me.colAnzeigename.Caption = "Arbeitspapier"
        Me.colAnzeigename.FieldName = "Anzeigename"
        Me.colAnzeigename.Name = "colAnzeigename"
        Me.colAnzeigename.Visible = True
        Me.colAnzeigename.VisibleIndex = 1
        Me.colAnzeigename.Width = 320
        '
        'colVersion
        '
        Me.colVersion.Caption = "Version"
        Me.colVersion.FieldName = "Version"
        Me.colVersion.Name = "colVersion"
        Me.colVersion.Visible = True
        Me.colVersion.VisibleIndex = 2
        Me.colVersion.Width = 60
        '
        'colErstelltvon
        '
        Me.colErstelltvon.Caption = "Erstellt von"
        Me.colErstelltvon.FieldName = "Erstellt von"
        Me.colErstelltvon.Name = "colErstelltvon"
        Me.colErstelltvon.Visible = True
        Me.colErstelltvon.VisibleIndex = 3
        Me.colErstelltvon.Width = 70
        '
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "Fertig"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Visible = True
        Me.colistFreigegeben.VisibleIndex = 4
        Me.colistFreigegeben.Width = 60
        '
        'colletzteAenderungam
        '
        Me.colletzteAenderungam.Caption = "Stand am"
        Me.colletzteAenderungam.FieldName = "letzteAenderung am"
        Me.colletzteAenderungam.Name = "colletzteAenderungam"
        Me.colletzteAenderungam.Visible = True
        Me.colletzteAenderungam.VisibleIndex = 5
        Me.colletzteAenderungam.Width = 100
        '
        'colletzteAenderungvon
        '
        Me.colletzteAenderungvon.Caption = "von"
        Me.colletzteAenderungvon.FieldName = "letzteAenderung von"
        Me.colletzteAenderungvon.Name = "colletzteAenderungvon"
        Me.colletzteAenderungvon.Visible = True
        Me.colletzteAenderungvon.VisibleIndex = 6
        Me.colletzteAenderungvon.Width = 60
        '
        'colWiederaufnahmeam
        '
        Me.colWiederaufnahmeam.Caption = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.Name = "colWiederaufnahmeam"
        Me.colWiederaufnahmeam.Visible = True
        Me.colWiederaufnahmeam.VisibleIndex = 7
        Me.colWiederaufnahmeam.Width = 110
        '
        'colWiederaufnahmevon
        '
        Me.colWiederaufnahmevon.Caption = "durch"
        Me.colWiederaufnahmevon.FieldName = "Wiederaufnahme von"
        Me.colWiederaufnahmevon.Name = "colWiederaufnahmevon"
        Me.colWiederaufnahmevon.Visible = True
        Me.colWiederaufnahmevon.VisibleIndex = 8
        Me.colWiederaufnahmevon.Width = 60
        '
        'colKontrolleam
        '
        Me.colKontrolleam.Caption = "Kontrolle am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.VisibleIndex = 9
        Me.colKontrolleam.Width = 100
        '
        'colKontrollevon
        '
        Me.colKontrollevon.Caption = "durch"
        Me.colKontrollevon.FieldName = "Kontrolle von"
        Me.colKontrollevon.Name = "colKontrollevon"
        Me.colKontrollevon.Visible = True
        Me.colKontrollevon.VisibleIndex = 10
        Me.colKontrollevon.Width = 60
        '
        'colKommentar
        '
        Me.colKommentar.Caption = "Kommentar"
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 11
        Me.colKommentar.Width = 300
        '
        'View_TreeviewArbeitsplatzTableAdapter1
        '
        Me.View_TreeviewArbeitsplatzTableAdapter1.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemOeffnen, Me.BarButtonItemHistorie, Me.BarButtonItemExportieren, Me.BarButtonItemAktualisieren})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1400, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 800)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1400, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 800)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1400, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 800)
        '
        'BarButtonItemOeffnen
        '
        Me.BarButtonItemOeffnen.Caption = "Öffnen"
        Me.BarButtonItemOeffnen.Id = 0
        Me.BarButtonItemOeffnen.Name = "BarButtonItemOeffnen"
        '
        'BarButtonItemHistorie
        '
        Me.BarButtonItemHistorie.Caption = "Historie öffnen"
        Me.BarButtonItemHistorie.Id = 1
        Me.BarButtonItemHistorie.Name = "BarButtonItemHistorie"
        '
        'BarButtonItemExportieren
        '
        Me.BarButtonItemExportieren.Caption = "Liste exportieren"
        Me.BarButtonItemExportieren.Id = 2
        Me.BarButtonItemExportieren.Name = "BarButtonItemExportieren"
        '
        'BarButtonItemAktualisieren
        '
        Me.BarButtonItemAktualisieren.Caption = "Aktualisieren"
        Me.BarButtonItemAktualisieren.Id = 3
        Me.BarButtonItemAktualisieren.Name = "BarButtonItemAktualisieren"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOeffnen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemHistorie), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportieren)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'UCArbeitsplatzUebersicht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControlUebersicht)
        Me.Controls.Add(Me.PanelControlKopf)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "UCArbeitsplatzUebersicht"
        Me.Size = New System.Drawing.Size(1400, 800)
        CType(Me.PanelControlKopf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlKopf.ResumeLayout(False)
        CType(Me.GridControlUebersicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUebersicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelControlKopf As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControlTitel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnAktualisieren As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExportieren As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlUebersicht As DevExpress.XtraGrid.GridControl
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents GridViewUebersicht As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProzess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnzeigename As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colErstelltvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistFreigegeben As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWiederaufnahmeam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWiederaufnahmevon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrolleam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrollevon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents View_TreeviewArbeitsplatzTableAdapter1 As Global.IxleRen.IXLERENDataSetTableAdapters.View_TreeviewArbeitsplatzTableAdapter
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemOeffnen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemHistorie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAktualisieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
End Class
