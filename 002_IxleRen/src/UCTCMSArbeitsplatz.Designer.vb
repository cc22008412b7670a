<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCTCMSArbeitsplatz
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
        Me.GridControlArbeitsplatz = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.GridViewArbeitsplatz = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID_Orginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProzess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnzeigename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistFreigegeben = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWiederaufnahmeam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWiederaufnahmevon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrolleam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrollevon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControlAnlagen = New DevExpress.XtraEditors.PanelControl()
        Me.GridControlAnlagen = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAnlagen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAnhangID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnhangAnzeigename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnhangDateiname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControlAnlagen = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterAnlagen = New System.Windows.Forms.Splitter()
        Me.View_TreeviewArbeitsplatzTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.View_TreeviewArbeitsplatzTableAdapter()
        Me.Arbeitshilfen_AblageTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.Arbeitshilfen_AblageTableAdapter()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemBearbeiten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAbschliessen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemZeileBearbeiten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemHistorie = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExportieren = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAnlageHinzufuegen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAnlageOeffnen = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAnlageLoeschen = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenuArbeitspapier = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenuAnlage = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.GridControlArbeitsplatz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewArbeitsplatz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControlAnlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlAnlagen.SuspendLayout()
        CType(Me.GridControlAnlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAnlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuArbeitspapier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuAnlage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControlArbeitsplatz
        '
        Me.GridControlArbeitsplatz.DataMember = "View_TreeviewArbeitsplatz"
        Me.GridControlArbeitsplatz.DataSource = Me.IxleRenDataSet1
        Me.GridControlArbeitsplatz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlArbeitsplatz.Location = New System.Drawing.Point(0, 0)
        Me.GridControlArbeitsplatz.MainView = Me.GridViewArbeitsplatz
        Me.GridControlArbeitsplatz.Name = "GridControlArbeitsplatz"
        Me.GridControlArbeitsplatz.Size = New System.Drawing.Size(1400, 610)
        Me.GridControlArbeitsplatz.TabIndex = 0
        Me.GridControlArbeitsplatz.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewArbeitsplatz})
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewArbeitsplatz
        '
        Me.GridViewArbeitsplatz.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colID_Orginal, Me.colProzess, Me.colAnzeigename, Me.colVersion, Me.colistFreigegeben, Me.colletzteAenderungam, Me.colletzteAenderungvon, Me.colWiederaufnahmeam, Me.colWiederaufnahmevon, Me.colKontrolleam, Me.colKontrollevon, Me.colKommentar})
        Me.GridViewArbeitsplatz.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewArbeitsplatz.GridControl = Me.GridControlArbeitsplatz
        Me.GridViewArbeitsplatz.Name = "GridViewArbeitsplatz"
        Me.GridViewArbeitsplatz.OptionsBehavior.Editable = False
        Me.GridViewArbeitsplatz.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewArbeitsplatz.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colID_Orginal
        '
        Me.colID_Orginal.FieldName = "ID_Orginal"
        Me.colID_Orginal.Name = "colID_Orginal"
        '
        'colProzess
        '
        Me.colProzess.Caption = "Prozess"
        Me.colProzess.FieldName = "Prozess"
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
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "Fertig"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Visible = True
        Me.colistFreigegeben.VisibleIndex = 3
        Me.colistFreigegeben.Width = 60
        '
        'colletzteAenderungam
        '
        Me.colletzteAenderungam.Caption = "Stand am"
        Me.colletzteAenderungam.FieldName = "letzteAenderung am"
        Me.colletzteAenderungam.Name = "colletzteAenderungam"
        Me.colletzteAenderungam.Visible = True
        Me.colletzteAenderungam.VisibleIndex = 4
        Me.colletzteAenderungam.Width = 100
        '
        'colletzteAenderungvon
        '
        Me.colletzteAenderungvon.Caption = "von"
        Me.colletzteAenderungvon.FieldName = "letzteAenderung von"
        Me.colletzteAenderungvon.Name = "colletzteAenderungvon"
        Me.colletzteAenderungvon.Visible = True
        Me.colletzteAenderungvon.VisibleIndex = 5
        Me.colletzteAenderungvon.Width = 60
        '
        'colWiederaufnahmeam
        '
        Me.colWiederaufnahmeam.Caption = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.Name = "colWiederaufnahmeam"
        Me.colWiederaufnahmeam.Visible = True
        Me.colWiederaufnahmeam.VisibleIndex = 6
        Me.colWiederaufnahmeam.Width = 110
        '
        'colWiederaufnahmevon
        '
        Me.colWiederaufnahmevon.Caption = "durch"
        Me.colWiederaufnahmevon.FieldName = "Wiederaufnahme von"
        Me.colWiederaufnahmevon.Name = "colWiederaufnahmevon"
        Me.colWiederaufnahmevon.Visible = True
        Me.colWiederaufnahmevon.VisibleIndex = 7
        Me.colWiederaufnahmevon.Width = 60
        '
        'colKontrolleam
        '
        Me.colKontrolleam.Caption = "Kontrolle am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.VisibleIndex = 8
        Me.colKontrolleam.Width = 100
        '
        'colKontrollevon
        '
        Me.colKontrollevon.Caption = "durch"
        Me.colKontrollevon.FieldName = "Kontrolle von"
        Me.colKontrollevon.Name = "colKontrollevon"
        Me.colKontrollevon.Visible = True
        Me.colKontrollevon.VisibleIndex = 9
        Me.colKontrollevon.Width = 60
        '
        'colKommentar
        '
        Me.colKommentar.Caption = "Kommentar"
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 10
        Me.colKommentar.Width = 300
        '
        'PanelControlAnlagen
        '
        Me.PanelControlAnlagen.Controls.Add(Me.GridControlAnlagen)
        Me.PanelControlAnlagen.Controls.Add(Me.LabelControlAnlagen)
        Me.PanelControlAnlagen.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControlAnlagen.Location = New System.Drawing.Point(0, 615)
        Me.PanelControlAnlagen.Name = "PanelControlAnlagen"
        Me.PanelControlAnlagen.Size = New System.Drawing.Size(1400, 185)
        Me.PanelControlAnlagen.TabIndex = 2
        '
        'GridControlAnlagen
        '
        Me.GridControlAnlagen.DataMember = "Arbeitshilfen_Ablage"
        Me.GridControlAnlagen.DataSource = Me.IxleRenDataSet1
        Me.GridControlAnlagen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAnlagen.Location = New System.Drawing.Point(0, 22)
        Me.GridControlAnlagen.MainView = Me.GridViewAnlagen
        Me.GridControlAnlagen.Name = "GridControlAnlagen"
        Me.GridControlAnlagen.Size = New System.Drawing.Size(1400, 163)
        Me.GridControlAnlagen.TabIndex = 1
        Me.GridControlAnlagen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAnlagen})
        '
        'GridViewAnlagen
        '
        Me.GridViewAnlagen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAnhangID, Me.colAnhangAnzeigename, Me.colAnhangDateiname})
        Me.GridViewAnlagen.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewAnlagen.GridControl = Me.GridControlAnlagen
        Me.GridViewAnlagen.Name = "GridViewAnlagen"
        Me.GridViewAnlagen.OptionsBehavior.Editable = False
        Me.GridViewAnlagen.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewAnlagen.OptionsView.ShowGroupPanel = False
        '
        'colAnhangID
        '
        Me.colAnhangID.FieldName = "ID"
        Me.colAnhangID.Name = "colAnhangID"
        '
        'colAnhangAnzeigename
        '
        Me.colAnhangAnzeigename.Caption = "Anlage"
        Me.colAnhangAnzeigename.FieldName = "Anzeigename"
        Me.colAnhangAnzeigename.Name = "colAnhangAnzeigename"
        Me.colAnhangAnzeigename.Visible = True
        Me.colAnhangAnzeigename.VisibleIndex = 0
        Me.colAnhangAnzeigename.Width = 320
        '
        'colAnhangDateiname
        '
        Me.colAnhangDateiname.Caption = "Dateiname"
        Me.colAnhangDateiname.FieldName = "Dateiname"
        Me.colAnhangDateiname.Name = "colAnhangDateiname"
        Me.colAnhangDateiname.Visible = True
        Me.colAnhangDateiname.VisibleIndex = 1
        Me.colAnhangDateiname.Width = 320
        '
        'LabelControlAnlagen
        '
        Me.LabelControlAnlagen.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControlAnlagen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlAnlagen.Location = New System.Drawing.Point(0, 0)
        Me.LabelControlAnlagen.Name = "LabelControlAnlagen"
        Me.LabelControlAnlagen.Size = New System.Drawing.Size(1400, 22)
        Me.LabelControlAnlagen.TabIndex = 0
        Me.LabelControlAnlagen.Text = "Anlagen zum Arbeitspapier"
        '
        'SplitterAnlagen
        '
        Me.SplitterAnlagen.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterAnlagen.Location = New System.Drawing.Point(0, 610)
        Me.SplitterAnlagen.Name = "SplitterAnlagen"
        Me.SplitterAnlagen.Size = New System.Drawing.Size(1400, 5)
        Me.SplitterAnlagen.TabIndex = 1
        Me.SplitterAnlagen.TabStop = False
        '
        'View_TreeviewArbeitsplatzTableAdapter1
        '
        Me.View_TreeviewArbeitsplatzTableAdapter1.ClearBeforeFill = True
        '
        'Arbeitshilfen_AblageTableAdapter1
        '
        Me.Arbeitshilfen_AblageTableAdapter1.ClearBeforeFill = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemBearbeiten, Me.BarButtonItemAbschliessen, Me.BarButtonItemZeileBearbeiten, Me.BarButtonItemHistorie, Me.BarButtonItemExportieren, Me.BarButtonItemAnlageHinzufuegen, Me.BarButtonItemAnlageOeffnen, Me.BarButtonItemAnlageLoeschen})
        Me.BarManager1.MaxItemId = 8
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
        'BarButtonItemBearbeiten
        '
        Me.BarButtonItemBearbeiten.Caption = "Bearbeiten"
        Me.BarButtonItemBearbeiten.Id = 0
        Me.BarButtonItemBearbeiten.Name = "BarButtonItemBearbeiten"
        '
        'BarButtonItemAbschliessen
        '
        Me.BarButtonItemAbschliessen.Caption = "Abschließen"
        Me.BarButtonItemAbschliessen.Id = 1
        Me.BarButtonItemAbschliessen.Name = "BarButtonItemAbschliessen"
        '
        'BarButtonItemZeileBearbeiten
        '
        Me.BarButtonItemZeileBearbeiten.Caption = "Zeile bearbeiten"
        Me.BarButtonItemZeileBearbeiten.Id = 2
        Me.BarButtonItemZeileBearbeiten.Name = "BarButtonItemZeileBearbeiten"
        '
        'BarButtonItemHistorie
        '
        Me.BarButtonItemHistorie.Caption = "Historie öffnen"
        Me.BarButtonItemHistorie.Id = 3
        Me.BarButtonItemHistorie.Name = "BarButtonItemHistorie"
        '
        'BarButtonItemExportieren
        '
        Me.BarButtonItemExportieren.Caption = "Exportieren"
        Me.BarButtonItemExportieren.Id = 4
        Me.BarButtonItemExportieren.Name = "BarButtonItemExportieren"
        '
        'BarButtonItemAnlageHinzufuegen
        '
        Me.BarButtonItemAnlageHinzufuegen.Caption = "Anlage hinzufügen"
        Me.BarButtonItemAnlageHinzufuegen.Id = 5
        Me.BarButtonItemAnlageHinzufuegen.Name = "BarButtonItemAnlageHinzufuegen"
        '
        'BarButtonItemAnlageOeffnen
        '
        Me.BarButtonItemAnlageOeffnen.Caption = "Anlage öffnen"
        Me.BarButtonItemAnlageOeffnen.Id = 6
        Me.BarButtonItemAnlageOeffnen.Name = "BarButtonItemAnlageOeffnen"
        '
        'BarButtonItemAnlageLoeschen
        '
        Me.BarButtonItemAnlageLoeschen.Caption = "Anlage löschen"
        Me.BarButtonItemAnlageLoeschen.Id = 7
        Me.BarButtonItemAnlageLoeschen.Name = "BarButtonItemAnlageLoeschen"
        '
        'PopupMenuArbeitspapier
        '
        Me.PopupMenuArbeitspapier.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemBearbeiten), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAbschliessen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemZeileBearbeiten), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemHistorie), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExportieren), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAnlageHinzufuegen)})
        Me.PopupMenuArbeitspapier.Manager = Me.BarManager1
        Me.PopupMenuArbeitspapier.Name = "PopupMenuArbeitspapier"
        '
        'PopupMenuAnlage
        '
        Me.PopupMenuAnlage.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAnlageOeffnen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemAnlageLoeschen)})
        Me.PopupMenuAnlage.Manager = Me.BarManager1
        Me.PopupMenuAnlage.Name = "PopupMenuAnlage"
        '
        'UCTCMSArbeitsplatz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControlArbeitsplatz)
        Me.Controls.Add(Me.SplitterAnlagen)
        Me.Controls.Add(Me.PanelControlAnlagen)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "UCTCMSArbeitsplatz"
        Me.Size = New System.Drawing.Size(1400, 800)
        CType(Me.GridControlArbeitsplatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewArbeitsplatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControlAnlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlAnlagen.ResumeLayout(False)
        CType(Me.GridControlAnlagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAnlagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuArbeitspapier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuAnlage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControlArbeitsplatz As DevExpress.XtraGrid.GridControl
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents GridViewArbeitsplatz As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_Orginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProzess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnzeigename As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistFreigegeben As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWiederaufnahmeam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWiederaufnahmevon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrolleam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrollevon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControlAnlagen As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControlAnlagen As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAnlagen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAnhangID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnhangAnzeigename As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnhangDateiname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControlAnlagen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitterAnlagen As System.Windows.Forms.Splitter
    Friend WithEvents View_TreeviewArbeitsplatzTableAdapter1 As Global.IxleRen.IXLERENDataSetTableAdapters.View_TreeviewArbeitsplatzTableAdapter
    Friend WithEvents Arbeitshilfen_AblageTableAdapter1 As Global.IxleRen.IXLERENDataSetTableAdapters.Arbeitshilfen_AblageTableAdapter
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemBearbeiten As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAbschliessen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemZeileBearbeiten As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemHistorie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAnlageHinzufuegen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAnlageOeffnen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAnlageLoeschen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenuArbeitspapier As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PopupMenuAnlage As DevExpress.XtraBars.PopupMenu
End Class
