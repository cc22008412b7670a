<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCArbeitshilfenEdit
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
        Me.DashboardViewer1 = New DevExpress.DashboardWin.DashboardViewer(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        CType(Me.DashboardViewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DashboardViewer1
        '
        Me.DashboardViewer1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.DashboardViewer1.Appearance.Options.UseBackColor = True
        Me.DashboardViewer1.AsyncMode = True
        Me.DashboardViewer1.DashboardSource = "IxleRen.Win_Dashboards.DashboardBearbeitungstand"
        Me.DashboardViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DashboardViewer1.Location = New System.Drawing.Point(0, 0)
        Me.DashboardViewer1.Name = "DashboardViewer1"
        Me.DashboardViewer1.Size = New System.Drawing.Size(1486, 877)
        Me.DashboardViewer1.TabIndex = 0
        '
        'UCArbeitshilfenEdit
        '
        Me.Controls.Add(Me.DashboardViewer1)
        Me.Name = "UCArbeitshilfenEdit"
        Me.Size = New System.Drawing.Size(1486, 877)
        CType(Me.DashboardViewer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colHandbuch_Id As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArbeitshilfeID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colTitel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents QssonlineDataSet As IXLERENDataSet
    Friend WithEvents TreeViewBindingSource As BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ArbeitshilfenBindingSource As BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDaten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateiname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIndex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGueltigAb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGueltigBis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEingespielt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersionUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersionLo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_User As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_Mandant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAbschlussJahr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFreigabeAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFreigabeVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDurchgesehenAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDurchgesehenVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQSAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQSVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colErstelltvon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colErstelltAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgesperrt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgesperrtVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgesperrtAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderungVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinPapierkorb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZusatz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckSumme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colausHandbuch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAHgesperrtAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAHgesperrtVon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colletzteAenderung_AH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprozent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ArbeitshilfenTableAdapter As IXLERENDataSet.ArbeitshilfenDataTable
    Friend WithEvents ArbeitshilfenBindingSource1 As BindingSource
    Friend WithEvents TreeViewBindingSource1 As BindingSource
    Friend WithEvents DashboardViewer1 As DevExpress.DashboardWin.DashboardViewer
End Class
