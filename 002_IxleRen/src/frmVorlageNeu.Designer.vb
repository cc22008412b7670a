<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVorlageNeu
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
        Me.LabelControlDatei = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditPath = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButtonDatei = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControlAnzeigename = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditAnzeigename = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlDateiname = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditDateiname = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlArt = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEditArt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControlVersion = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditVersionMajor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlPunkt = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditVersionMinor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlSortierung = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditSortierung = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlKommentar = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEditKommentar = New DevExpress.XtraEditors.MemoEdit()
        Me.CheckEditFreigegeben = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnAnlegen = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TextEditPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditAnzeigename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditDateiname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditArt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditVersionMajor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditVersionMinor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSortierung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditKommentar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditFreigegeben.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControlDatei
        '
        Me.LabelControlDatei.Location = New System.Drawing.Point(20, 23)
        Me.LabelControlDatei.Name = "LabelControlDatei"
        Me.LabelControlDatei.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlDatei.Text = "Datei:"
        '
        'TextEditPath
        '
        Me.TextEditPath.Location = New System.Drawing.Point(160, 20)
        Me.TextEditPath.Name = "TextEditPath"
        Me.TextEditPath.Size = New System.Drawing.Size(520, 26)
        Me.TextEditPath.TabIndex = 0
        '
        'SimpleButtonDatei
        '
        Me.SimpleButtonDatei.Location = New System.Drawing.Point(690, 19)
        Me.SimpleButtonDatei.Name = "SimpleButtonDatei"
        Me.SimpleButtonDatei.Size = New System.Drawing.Size(50, 28)
        Me.SimpleButtonDatei.TabIndex = 1
        Me.SimpleButtonDatei.Text = "..."
        '
        'LabelControlAnzeigename
        '
        Me.LabelControlAnzeigename.Location = New System.Drawing.Point(20, 63)
        Me.LabelControlAnzeigename.Name = "LabelControlAnzeigename"
        Me.LabelControlAnzeigename.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlAnzeigename.Text = "Anzeigename:"
        '
        'TextEditAnzeigename
        '
        Me.TextEditAnzeigename.Location = New System.Drawing.Point(160, 60)
        Me.TextEditAnzeigename.Name = "TextEditAnzeigename"
        Me.TextEditAnzeigename.Size = New System.Drawing.Size(580, 26)
        Me.TextEditAnzeigename.TabIndex = 2
        '
        'LabelControlDateiname
        '
        Me.LabelControlDateiname.Location = New System.Drawing.Point(20, 103)
        Me.LabelControlDateiname.Name = "LabelControlDateiname"
        Me.LabelControlDateiname.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlDateiname.Text = "Dateiname:"
        '
        'TextEditDateiname
        '
        Me.TextEditDateiname.Location = New System.Drawing.Point(160, 100)
        Me.TextEditDateiname.Name = "TextEditDateiname"
        Me.TextEditDateiname.Size = New System.Drawing.Size(580, 26)
        Me.TextEditDateiname.TabIndex = 3
        '
        'LabelControlArt
        '
        Me.LabelControlArt.Location = New System.Drawing.Point(20, 143)
        Me.LabelControlArt.Name = "LabelControlArt"
        Me.LabelControlArt.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlArt.Text = "Art:"
        '
        'ComboBoxEditArt
        '
        Me.ComboBoxEditArt.Location = New System.Drawing.Point(160, 140)
        Me.ComboBoxEditArt.Name = "ComboBoxEditArt"
        Me.ComboBoxEditArt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditArt.Properties.Items.AddRange(New Object() {"Arbeitshilfe", "Regelung"})
        Me.ComboBoxEditArt.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditArt.Size = New System.Drawing.Size(250, 26)
        Me.ComboBoxEditArt.TabIndex = 4
        '
        'LabelControlVersion
        '
        Me.LabelControlVersion.Location = New System.Drawing.Point(20, 183)
        Me.LabelControlVersion.Name = "LabelControlVersion"
        Me.LabelControlVersion.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlVersion.Text = "Version:"
        '
        'TextEditVersionMajor
        '
        Me.TextEditVersionMajor.EditValue = "1"
        Me.TextEditVersionMajor.Location = New System.Drawing.Point(160, 180)
        Me.TextEditVersionMajor.Name = "TextEditVersionMajor"
        Me.TextEditVersionMajor.Size = New System.Drawing.Size(60, 26)
        Me.TextEditVersionMajor.TabIndex = 5
        '
        'LabelControlPunkt
        '
        Me.LabelControlPunkt.Location = New System.Drawing.Point(226, 183)
        Me.LabelControlPunkt.Name = "LabelControlPunkt"
        Me.LabelControlPunkt.Size = New System.Drawing.Size(10, 20)
        Me.LabelControlPunkt.Text = "."
        '
        'TextEditVersionMinor
        '
        Me.TextEditVersionMinor.EditValue = "0"
        Me.TextEditVersionMinor.Location = New System.Drawing.Point(240, 180)
        Me.TextEditVersionMinor.Name = "TextEditVersionMinor"
        Me.TextEditVersionMinor.Size = New System.Drawing.Size(60, 26)
        Me.TextEditVersionMinor.TabIndex = 6
        '
        'LabelControlSortierung
        '
        Me.LabelControlSortierung.Location = New System.Drawing.Point(20, 223)
        Me.LabelControlSortierung.Name = "LabelControlSortierung"
        Me.LabelControlSortierung.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlSortierung.Text = "Sortierung:"
        '
        'TextEditSortierung
        '
        Me.TextEditSortierung.Location = New System.Drawing.Point(160, 220)
        Me.TextEditSortierung.Name = "TextEditSortierung"
        Me.TextEditSortierung.Size = New System.Drawing.Size(250, 26)
        Me.TextEditSortierung.TabIndex = 7
        '
        'LabelControlKommentar
        '
        Me.LabelControlKommentar.Location = New System.Drawing.Point(20, 263)
        Me.LabelControlKommentar.Name = "LabelControlKommentar"
        Me.LabelControlKommentar.Size = New System.Drawing.Size(130, 20)
        Me.LabelControlKommentar.Text = "Kommentar:"
        '
        'MemoEditKommentar
        '
        Me.MemoEditKommentar.Location = New System.Drawing.Point(160, 260)
        Me.MemoEditKommentar.Name = "MemoEditKommentar"
        Me.MemoEditKommentar.Size = New System.Drawing.Size(580, 110)
        Me.MemoEditKommentar.TabIndex = 8
        '
        'CheckEditFreigegeben
        '
        Me.CheckEditFreigegeben.Location = New System.Drawing.Point(160, 382)
        Me.CheckEditFreigegeben.Name = "CheckEditFreigegeben"
        Me.CheckEditFreigegeben.Properties.Caption = "Freigegeben (in der Vorlagenauswahl anbieten)"
        Me.CheckEditFreigegeben.Size = New System.Drawing.Size(580, 24)
        Me.CheckEditFreigegeben.TabIndex = 9
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BtnAnlegen)
        Me.PanelControl1.Controls.Add(Me.BtnAbbrechen)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 421)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(760, 49)
        Me.PanelControl1.TabIndex = 10
        '
        'BtnAnlegen
        '
        Me.BtnAnlegen.Location = New System.Drawing.Point(458, 5)
        Me.BtnAnlegen.Name = "BtnAnlegen"
        Me.BtnAnlegen.Size = New System.Drawing.Size(136, 39)
        Me.BtnAnlegen.TabIndex = 0
        Me.BtnAnlegen.Text = "ANLEGEN"
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnAbbrechen.Location = New System.Drawing.Point(614, 5)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(136, 39)
        Me.BtnAbbrechen.TabIndex = 1
        Me.BtnAbbrechen.Text = "ABBRECHEN"
        '
        'frmVorlageNeu
        '
        Me.AcceptButton = Me.BtnAnlegen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnAbbrechen
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Controls.Add(Me.LabelControlDatei)
        Me.Controls.Add(Me.TextEditPath)
        Me.Controls.Add(Me.SimpleButtonDatei)
        Me.Controls.Add(Me.LabelControlAnzeigename)
        Me.Controls.Add(Me.TextEditAnzeigename)
        Me.Controls.Add(Me.LabelControlDateiname)
        Me.Controls.Add(Me.TextEditDateiname)
        Me.Controls.Add(Me.LabelControlArt)
        Me.Controls.Add(Me.ComboBoxEditArt)
        Me.Controls.Add(Me.LabelControlVersion)
        Me.Controls.Add(Me.TextEditVersionMajor)
        Me.Controls.Add(Me.LabelControlPunkt)
        Me.Controls.Add(Me.TextEditVersionMinor)
        Me.Controls.Add(Me.LabelControlSortierung)
        Me.Controls.Add(Me.TextEditSortierung)
        Me.Controls.Add(Me.LabelControlKommentar)
        Me.Controls.Add(Me.MemoEditKommentar)
        Me.Controls.Add(Me.CheckEditFreigegeben)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVorlageNeu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VORLAGE EINSPIELEN"
        CType(Me.TextEditPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditAnzeigename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditDateiname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditArt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditVersionMajor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditVersionMinor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSortierung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditKommentar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditFreigegeben.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControlDatei As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditPath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButtonDatei As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControlAnzeigename As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditAnzeigename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlDateiname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditDateiname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlArt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditArt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControlVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditVersionMajor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlPunkt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditVersionMinor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlSortierung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditSortierung As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlKommentar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoEditKommentar As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckEditFreigegeben As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnAnlegen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
End Class
