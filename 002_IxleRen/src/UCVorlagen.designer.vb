<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCVorlagen
    Inherits System.Windows.Forms.UserControl

    'Benutzerdefinierte Ersetzung von "Dispose" zum Bereinigen der Komponentenliste.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControlVorlagen = New DevExpress.XtraGrid.GridControl()
        Me.IxleRenDataSet21 = New IxleRen.IXLERENDataSet2()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnzeigename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateiname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndung = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEingespielt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersionUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersionLo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colErstelltam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colErstelltvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colletzteAenderungvon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistFreigegeben = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSortierung = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IXLERENDataSet2 = New IxleRen.IXLERENDataSet2()
        Me.IXLERENDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VorlagenTableAdapter1 = New IxleRen.IXLERENDataSet2TableAdapters.VorlagenTableAdapter()
        CType(Me.GridControlVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IxleRenDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IXLERENDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControlVorlagen
        '
        Me.GridControlVorlagen.DataMember = "Vorlagen"
        Me.GridControlVorlagen.DataSource = Me.IxleRenDataSet21
        Me.GridControlVorlagen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlVorlagen.Location = New System.Drawing.Point(0, 0)
        Me.GridControlVorlagen.MainView = Me.GridView1
        Me.GridControlVorlagen.Name = "GridControlVorlagen"
        Me.GridControlVorlagen.Size = New System.Drawing.Size(1134, 827)
        Me.GridControlVorlagen.TabIndex = 0
        Me.GridControlVorlagen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'IxleRenDataSet21
        '
        Me.IxleRenDataSet21.DataSetName = "IXLERENDataSet2"
        Me.IxleRenDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colAnzeigename, Me.colArt, Me.colDateiname, Me.colEndung, Me.colEingespielt, Me.colVersionUp, Me.colVersionLo, Me.colKommentar, Me.colErstelltam, Me.colErstelltvon, Me.colletzteAenderungam, Me.colletzteAenderungvon, Me.colistFreigegeben, Me.colSortierung})
        Me.GridView1.GridControl = Me.GridControlVorlagen
        Me.GridView1.Name = "GridView1"
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colID.FieldName = "ID"
        Me.colID.MinWidth = 35
        Me.colID.Name = "colID"
        Me.colID.Width = 131
        '
        'colAnzeigename
        '
        Me.colAnzeigename.FieldName = "Anzeigename"
        Me.colAnzeigename.MinWidth = 35
        Me.colAnzeigename.Name = "colAnzeigename"
        Me.colAnzeigename.Visible = True
        Me.colAnzeigename.VisibleIndex = 0
        Me.colAnzeigename.Width = 131
        '
        'colArt
        '
        Me.colArt.AppearanceCell.Options.UseTextOptions = True
        Me.colArt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colArt.FieldName = "Art"
        Me.colArt.MinWidth = 35
        Me.colArt.Name = "colArt"
        Me.colArt.Visible = True
        Me.colArt.VisibleIndex = 1
        Me.colArt.Width = 131
        '
        'colDateiname
        '
        Me.colDateiname.FieldName = "Dateiname"
        Me.colDateiname.MinWidth = 35
        Me.colDateiname.Name = "colDateiname"
        Me.colDateiname.Visible = True
        Me.colDateiname.VisibleIndex = 2
        Me.colDateiname.Width = 131
        '
        'colEndung
        '
        Me.colEndung.FieldName = "Endung"
        Me.colEndung.MinWidth = 35
        Me.colEndung.Name = "colEndung"
        Me.colEndung.Width = 131
        '
        'colEingespielt
        '
        Me.colEingespielt.FieldName = "Eingespielt"
        Me.colEingespielt.MinWidth = 35
        Me.colEingespielt.Name = "colEingespielt"
        Me.colEingespielt.Width = 131
        '
        'colVersionUp
        '
        Me.colVersionUp.FieldName = "VersionUp"
        Me.colVersionUp.MinWidth = 35
        Me.colVersionUp.Name = "colVersionUp"
        Me.colVersionUp.Width = 131
        '
        'colVersionLo
        '
        Me.colVersionLo.FieldName = "VersionLo"
        Me.colVersionLo.MinWidth = 35
        Me.colVersionLo.Name = "colVersionLo"
        Me.colVersionLo.Width = 131
        '
        'colKommentar
        '
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.MinWidth = 35
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 3
        Me.colKommentar.Width = 131
        '
        'colErstelltam
        '
        Me.colErstelltam.FieldName = "Erstellt am"
        Me.colErstelltam.MinWidth = 35
        Me.colErstelltam.Name = "colErstelltam"
        Me.colErstelltam.Visible = True
        Me.colErstelltam.VisibleIndex = 4
        Me.colErstelltam.Width = 131
        '
        'colErstelltvon
        '
        Me.colErstelltvon.FieldName = "Erstellt von"
        Me.colErstelltvon.MinWidth = 35
        Me.colErstelltvon.Name = "colErstelltvon"
        Me.colErstelltvon.Visible = True
        Me.colErstelltvon.VisibleIndex = 5
        Me.colErstelltvon.Width = 131
        '
        'colletzteAenderungam
        '
        Me.colletzteAenderungam.FieldName = "letzteAenderung am"
        Me.colletzteAenderungam.MinWidth = 35
        Me.colletzteAenderungam.Name = "colletzteAenderungam"
        Me.colletzteAenderungam.Visible = True
        Me.colletzteAenderungam.VisibleIndex = 6
        Me.colletzteAenderungam.Width = 131
        '
        'colletzteAenderungvon
        '
        Me.colletzteAenderungvon.FieldName = "letzteAenderung von"
        Me.colletzteAenderungvon.MinWidth = 35
        Me.colletzteAenderungvon.Name = "colletzteAenderungvon"
        Me.colletzteAenderungvon.Visible = True
        Me.colletzteAenderungvon.VisibleIndex = 7
        Me.colletzteAenderungvon.Width = 131
        '
        'colistFreigegeben
        '
        Me.colistFreigegeben.Caption = "Aktiv"
        Me.colistFreigegeben.FieldName = "istFreigegeben"
        Me.colistFreigegeben.MinWidth = 35
        Me.colistFreigegeben.Name = "colistFreigegeben"
        Me.colistFreigegeben.Visible = True
        Me.colistFreigegeben.VisibleIndex = 8
        Me.colistFreigegeben.Width = 131
        '
        'colSortierung
        '
        Me.colSortierung.FieldName = "Sortierung"
        Me.colSortierung.MinWidth = 35
        Me.colSortierung.Name = "colSortierung"
        Me.colSortierung.Width = 131
        '
        'IXLERENDataSet2
        '
        Me.IXLERENDataSet2.DataSetName = "IXLERENDataSet2"
        Me.IXLERENDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IXLERENDataSet2BindingSource
        '
        Me.IXLERENDataSet2BindingSource.DataSource = Me.IXLERENDataSet2
        Me.IXLERENDataSet2BindingSource.Position = 0
        '
        'VorlagenTableAdapter1
        '
        Me.VorlagenTableAdapter1.ClearBeforeFill = True
        '
        'UCVorlagen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControlVorlagen)
        Me.Name = "UCVorlagen"
        Me.Size = New System.Drawing.Size(1134, 827)
        CType(Me.GridControlVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IxleRenDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IXLERENDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControlVorlagen As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IxleRenDataSet21 As IxleRen.IXLERENDataSet2
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnzeigename As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateiname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEingespielt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersionUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersionLo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colErstelltam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colErstelltvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistFreigegeben As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSortierung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IXLERENDataSet2 As IxleRen.IXLERENDataSet2
    Friend WithEvents IXLERENDataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VorlagenTableAdapter1 As IxleRen.IXLERENDataSet2TableAdapters.VorlagenTableAdapter

End Class
