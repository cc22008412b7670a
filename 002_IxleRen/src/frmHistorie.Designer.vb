<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistorie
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
        Me.GridControlHistorie = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet1 = New IxleRen.IXLERENDataSet()
        Me.GridViewHistorie = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnzeigename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateiname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistFreigegeben = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWiederaufnahmeam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrolleam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKontrollevon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Arbeitshilfen_historieTableAdapter1 = New IxleRen.IXLERENDataSetTableAdapters.Arbeitshilfen_historieTableAdapter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnOeffnen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSchliessen = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControlHistorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewHistorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControlHistorie
        '
        Me.GridControlHistorie.DataMember = "Arbeitshilfen_historie"
        Me.GridControlHistorie.DataSource = Me.IxleRenDataSet1
        Me.GridControlHistorie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlHistorie.Location = New System.Drawing.Point(0, 0)
        Me.GridControlHistorie.MainView = Me.GridViewHistorie
        Me.GridControlHistorie.Name = "GridControlHistorie"
        Me.GridControlHistorie.Size = New System.Drawing.Size(984, 417)
        Me.GridControlHistorie.TabIndex = 0
        Me.GridControlHistorie.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewHistorie})
        '
        'IxleRenDataSet1
        '
        Me.IxleRenDataSet1.DataSetName = "IXLERENDataSet"
        Me.IxleRenDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewHistorie
        '
        Me.GridViewHistorie.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colVersion, Me.colAnzeigename, Me.colDateiname, Me.colletzteAenderungam, Me.colletzteAenderungvon, Me.colistFreigegeben, Me.colWiederaufnahmeam, Me.colKontrolleam, Me.colKontrollevon, Me.colKommentar})
        Me.GridViewHistorie.GridControl = Me.GridControlHistorie
        Me.GridViewHistorie.Name = "GridViewHistorie"
        Me.GridViewHistorie.OptionsBehavior.Editable = False
        Me.GridViewHistorie.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewHistorie.OptionsView.ShowGroupPanel = False
        Me.GridViewHistorie.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colVersion
        '
        Me.colVersion.Caption = "Version"
        Me.colVersion.FieldName = "Version"
        Me.colVersion.Name = "colVersion"
        Me.colVersion.Visible = True
        Me.colVersion.VisibleIndex = 0
        Me.colVersion.Width = 60
        '
        'colAnzeigename
        '
        Me.colAnzeigename.Caption = "Anzeigename"
        Me.colAnzeigename.FieldName = "Anzeigename"
        Me.colAnzeigename.Name = "colAnzeigename"
        Me.colAnzeigename.Visible = True
        Me.colAnzeigename.VisibleIndex = 1
        Me.colAnzeigename.Width = 220
        '
        'colDateiname
        '
        Me.colDateiname.Caption = "Dateiname"
        Me.colDateiname.FieldName = "Dateiname"
        Me.colDateiname.Name = "colDateiname"
        Me.colDateiname.Visible = True
        Me.colDateiname.VisibleIndex = 2
        Me.colDateiname.Width = 160
        '
        'colletzteAenderungam
        '
        Me.colletzteAenderungam.Caption = "Gespeichert am"
        Me.colletzteAenderungam.FieldName = "letzteAenderung am"
        Me.colletzteAenderungam.Name = "colletzteAenderungam"
        Me.colletzteAenderungam.Visible = True
        Me.colletzteAenderungam.VisibleIndex = 3
        Me.colletzteAenderungam.Width = 100
        '
        'colletzteAenderungvon
        '
        Me.colletzteAenderungvon.Caption = "von"
        Me.colletzteAenderungvon.FieldName = "letzteAenderung von"
        Me.colletzteAenderungvon.Name = "colletzteAenderungvon"
        Me.colletzteAenderungvon.Visible = True
        Me.colletzteAenderungvon.VisibleIndex = 4
        Me.colletzteAenderungvon.Width = 60
        '
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "Fertig"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Visible = True
        Me.colistFreigegeben.VisibleIndex = 5
        Me.colistFreigegeben.Width = 50
        '
        'colWiederaufnahmeam
        '
        Me.colWiederaufnahmeam.Caption = "Wiederaufnahme"
        Me.colWiederaufnahmeam.FieldName = "Wiederaufnahme am"
        Me.colWiederaufnahmeam.Name = "colWiederaufnahmeam"
        Me.colWiederaufnahmeam.Visible = True
        Me.colWiederaufnahmeam.VisibleIndex = 6
        Me.colWiederaufnahmeam.Width = 100
        '
        'colKontrolleam
        '
        Me.colKontrolleam.Caption = "Kontrolle am"
        Me.colKontrolleam.FieldName = "Kontrolle am"
        Me.colKontrolleam.Name = "colKontrolleam"
        Me.colKontrolleam.Visible = True
        Me.colKontrolleam.VisibleIndex = 7
        Me.colKontrolleam.Width = 100
        '
        'colKontrollevon
        '
        Me.colKontrollevon.Caption = "durch"
        Me.colKontrollevon.FieldName = "Kontrolle von"
        Me.colKontrollevon.Name = "colKontrollevon"
        Me.colKontrollevon.Visible = True
        Me.colKontrollevon.VisibleIndex = 8
        Me.colKontrollevon.Width = 60
        '
        'colKommentar
        '
        Me.colKommentar.Caption = "Kommentar"
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 9
        Me.colKommentar.Width = 200
        '
        'Arbeitshilfen_historieTableAdapter1
        '
        Me.Arbeitshilfen_historieTableAdapter1.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnOeffnen)
        Me.PanelControl1.Controls.Add(Me.BtnSchliessen)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 417)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 44)
        Me.PanelControl1.TabIndex = 1
        '
        'BtnOeffnen
        '
        Me.BtnOeffnen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnOeffnen.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnOeffnen.Appearance.Options.UseBackColor = True
        Me.BtnOeffnen.Appearance.Options.UseFont = True
        Me.BtnOeffnen.Appearance.Options.UseForeColor = True
        Me.BtnOeffnen.Location = New System.Drawing.Point(5, 7)
        Me.BtnOeffnen.Name = "BtnOeffnen"
        Me.BtnOeffnen.Size = New System.Drawing.Size(110, 29)
        Me.BtnOeffnen.TabIndex = 0
        Me.BtnOeffnen.Text = "ÖFFNEN"
        '
        'BtnSchliessen
        '
        Me.BtnSchliessen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSchliessen.Location = New System.Drawing.Point(869, 7)
        Me.BtnSchliessen.Name = "BtnSchliessen"
        Me.BtnSchliessen.Size = New System.Drawing.Size(110, 29)
        Me.BtnSchliessen.TabIndex = 1
        Me.BtnSchliessen.Text = "SCHLIESSEN"
        '
        'frmHistorie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 461)
        Me.Controls.Add(Me.GridControlHistorie)
        Me.Controls.Add(Me.PanelControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHistorie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "HISTORIE"
        CType(Me.GridControlHistorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewHistorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControlHistorie As DevExpress.XtraGrid.GridControl
    Friend WithEvents IxleRenDataSet1 As IXLERENDataSet
    Friend WithEvents GridViewHistorie As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnzeigename As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateiname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistFreigegeben As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWiederaufnahmeam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrolleam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKontrollevon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Arbeitshilfen_historieTableAdapter1 As Global.IxleRen.IXLERENDataSetTableAdapters.Arbeitshilfen_historieTableAdapter
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnOeffnen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSchliessen As DevExpress.XtraEditors.SimpleButton
End Class
