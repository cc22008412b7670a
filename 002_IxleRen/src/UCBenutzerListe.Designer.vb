<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCBenutzerListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCBenutzerListe))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.panButton = New DevExpress.XtraEditors.PanelControl()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVorname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNachname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkuerzel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPassGeandertAm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collastlogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAbteilung = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKommentar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemNeu = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemBearbeiten = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLöschen = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.BarButtonItemResetPass = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGroupNew = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGroupDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGroupEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panButton.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.panButton)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1304, 833)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'panButton
        '
        Me.panButton.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.panButton.Appearance.Options.UseBackColor = True
        Me.panButton.Controls.Add(Me.BtnDelete)
        Me.panButton.Controls.Add(Me.BtnEdit)
        Me.panButton.Controls.Add(Me.BtnNew)
        Me.panButton.Location = New System.Drawing.Point(8, 757)
        Me.panButton.Name = "panButton"
        Me.panButton.Size = New System.Drawing.Size(1288, 68)
        Me.panButton.TabIndex = 6
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(936, 13)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(121, 33)
        Me.BtnDelete.TabIndex = 3
        Me.BtnDelete.Text = "LÖSCHEN"
        '
        'BtnEdit
        '
        Me.BtnEdit.Location = New System.Drawing.Point(809, 13)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(121, 33)
        Me.BtnEdit.TabIndex = 2
        Me.BtnEdit.Text = "BEARBEITEN"
        '
        'BtnNew
        '
        Me.BtnNew.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Question
        Me.BtnNew.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnNew.Appearance.Options.UseBackColor = True
        Me.BtnNew.Appearance.Options.UseFont = True
        Me.BtnNew.Appearance.Options.UseForeColor = True
        Me.BtnNew.Location = New System.Drawing.Point(684, 13)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(121, 33)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "NEU"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 8)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1288, 747)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colVorname, Me.colNachname, Me.colkuerzel, Me.colEmail, Me.colPassGeandertAm, Me.collastlogin, Me.colAbteilung, Me.colKommentar})
        Me.GridView1.DetailHeight = 280
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.MinWidth = 27
        Me.colId.Name = "colId"
        Me.colId.Width = 100
        '
        'colVorname
        '
        Me.colVorname.FieldName = "Vorname"
        Me.colVorname.MinWidth = 27
        Me.colVorname.Name = "colVorname"
        Me.colVorname.Visible = True
        Me.colVorname.VisibleIndex = 0
        Me.colVorname.Width = 100
        '
        'colNachname
        '
        Me.colNachname.FieldName = "Nachname"
        Me.colNachname.MinWidth = 27
        Me.colNachname.Name = "colNachname"
        Me.colNachname.Visible = True
        Me.colNachname.VisibleIndex = 1
        Me.colNachname.Width = 100
        '
        'colkuerzel
        '
        Me.colkuerzel.Caption = "Kürzel"
        Me.colkuerzel.FieldName = "kuerzel"
        Me.colkuerzel.MinWidth = 27
        Me.colkuerzel.Name = "colkuerzel"
        Me.colkuerzel.Visible = True
        Me.colkuerzel.VisibleIndex = 2
        Me.colkuerzel.Width = 100
        '
        'colEmail
        '
        Me.colEmail.Caption = "E-Mail"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.MinWidth = 27
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 5
        Me.colEmail.Width = 100
        '
        'colPassGeandertAm
        '
        Me.colPassGeandertAm.Caption = "Passwort geändert am"
        Me.colPassGeandertAm.FieldName = "PassGeandertAm"
        Me.colPassGeandertAm.MinWidth = 27
        Me.colPassGeandertAm.Name = "colPassGeandertAm"
        Me.colPassGeandertAm.Visible = True
        Me.colPassGeandertAm.VisibleIndex = 3
        Me.colPassGeandertAm.Width = 100
        '
        'collastlogin
        '
        Me.collastlogin.Caption = "Letztmalig angemeldet"
        Me.collastlogin.FieldName = "lastlogin"
        Me.collastlogin.MinWidth = 27
        Me.collastlogin.Name = "collastlogin"
        Me.collastlogin.Visible = True
        Me.collastlogin.VisibleIndex = 4
        Me.collastlogin.Width = 100
        '
        'colAbteilung
        '
        Me.colAbteilung.Caption = "Abteilung"
        Me.colAbteilung.FieldName = "Abteilung"
        Me.colAbteilung.MinWidth = 27
        Me.colAbteilung.Name = "colAbteilung"
        Me.colAbteilung.Visible = True
        Me.colAbteilung.VisibleIndex = 6
        Me.colAbteilung.Width = 100
        '
        'colKommentar
        '
        Me.colKommentar.Caption = "Kommentar"
        Me.colKommentar.FieldName = "Kommentar"
        Me.colKommentar.MinWidth = 27
        Me.colKommentar.Name = "colKommentar"
        Me.colKommentar.Visible = True
        Me.colKommentar.VisibleIndex = 7
        Me.colKommentar.Width = 100
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1304, 833)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1290, 749)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.panButton
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 749)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1290, 70)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'Bar2
        '
        Me.Bar2.BarName = "Hauptmenü"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Hauptmenü"
        Me.Bar2.Visible = False
        '
        'Bar3
        '
        Me.Bar3.BarName = "Statusleiste"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Statusleiste"
        Me.Bar3.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemNeu, Me.BarButtonItemBearbeiten, Me.BarButtonItemLöschen, Me.SkinBarSubItem1, Me.BarButtonItemResetPass, Me.BarButtonItemGroupNew, Me.BarButtonItemGroupDelete, Me.BarButtonItemGroupEdit})
        Me.BarManager1.MaxItemId = 15
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1304, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 833)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1304, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 833)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1304, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 833)
        '
        'BarButtonItemNeu
        '
        Me.BarButtonItemNeu.Caption = "Neu"
        Me.BarButtonItemNeu.Id = 1
        Me.BarButtonItemNeu.ImageOptions.Image = CType(resources.GetObject("BarButtonItemNeu.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemNeu.Name = "BarButtonItemNeu"
        '
        'BarButtonItemBearbeiten
        '
        Me.BarButtonItemBearbeiten.Caption = "Bearbeiten"
        Me.BarButtonItemBearbeiten.Id = 2
        Me.BarButtonItemBearbeiten.ImageOptions.Image = CType(resources.GetObject("BarButtonItemBearbeiten.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemBearbeiten.Name = "BarButtonItemBearbeiten"
        '
        'BarButtonItemLöschen
        '
        Me.BarButtonItemLöschen.Caption = "Löschen"
        Me.BarButtonItemLöschen.Id = 3
        Me.BarButtonItemLöschen.ImageOptions.Image = CType(resources.GetObject("BarButtonItemLöschen.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemLöschen.Name = "BarButtonItemLöschen"
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.Id = 10
        Me.SkinBarSubItem1.ImageOptions.Image = CType(resources.GetObject("SkinBarSubItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'BarButtonItemResetPass
        '
        Me.BarButtonItemResetPass.Caption = "Passwort ändern"
        Me.BarButtonItemResetPass.Id = 11
        Me.BarButtonItemResetPass.ImageOptions.Image = CType(resources.GetObject("BarButtonItemResetPass.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemResetPass.Name = "BarButtonItemResetPass"
        '
        'BarButtonItemGroupNew
        '
        Me.BarButtonItemGroupNew.Caption = "Gruppe neu anlegen"
        Me.BarButtonItemGroupNew.Id = 12
        Me.BarButtonItemGroupNew.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGroupNew.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGroupNew.Name = "BarButtonItemGroupNew"
        '
        'BarButtonItemGroupDelete
        '
        Me.BarButtonItemGroupDelete.Caption = "Gruppe löschen"
        Me.BarButtonItemGroupDelete.Id = 13
        Me.BarButtonItemGroupDelete.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGroupDelete.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGroupDelete.Name = "BarButtonItemGroupDelete"
        '
        'BarButtonItemGroupEdit
        '
        Me.BarButtonItemGroupEdit.Caption = "Gruppe bearbeiten"
        Me.BarButtonItemGroupEdit.Id = 14
        Me.BarButtonItemGroupEdit.ImageOptions.Image = CType(resources.GetObject("BarButtonItemGroupEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemGroupEdit.Name = "BarButtonItemGroupEdit"
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemNeu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemBearbeiten), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemLöschen), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemResetPass)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemGroupNew), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemGroupDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemGroupEdit)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'UCBenutzerListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "UCBenutzerListe"
        Me.Size = New System.Drawing.Size(1304, 833)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panButton.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents panButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVorname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNachname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkuerzel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPassGeandertAm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collastlogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemNeu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemBearbeiten As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLöschen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents SkinBarSubItem1 As DevExpress.XtraBars.SkinBarSubItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemResetPass As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAbteilung As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemGroupNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGroupDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGroupEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colKommentar As DevExpress.XtraGrid.Columns.GridColumn

End Class
