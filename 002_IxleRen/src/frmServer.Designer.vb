<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServer
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.IXLERENDataSet1 = New IxleRen.IXLERENDataSet1()
        Me.EmailServerTableAdapter = New IxleRen.IXLERENDataSet1TableAdapters.EmailServerTableAdapter()
        Me.LabelControlAdresse = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditAdresse = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlPort = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlBenutzername = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditBenutzername = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlPasswort = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditPasswort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlEmailabsender = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditEmailabsender = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlBetreff = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditBetreff = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlBody = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEditBody = New DevExpress.XtraEditors.MemoEdit()
        Me.CheckEditHTML = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditSsl = New DevExpress.XtraEditors.CheckEdit()
        Me.BtnSpeichern = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'IXLERENDataSet1
        '
        Me.IXLERENDataSet1.DataSetName = "IXLERENDataSet1"
        Me.IXLERENDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmailServerTableAdapter
        '
        Me.EmailServerTableAdapter.ClearBeforeFill = True
        '
        'LabelControlAdresse
        '
        Me.LabelControlAdresse.Location = New System.Drawing.Point(20, 23)
        Me.LabelControlAdresse.Name = "LabelControlAdresse"
        Me.LabelControlAdresse.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlAdresse.Text = "Server"
        '
        'TextEditAdresse
        '
        Me.TextEditAdresse.Location = New System.Drawing.Point(140, 20)
        Me.TextEditAdresse.Name = "TextEditAdresse"
        Me.TextEditAdresse.Size = New System.Drawing.Size(320, 24)
        '
        'LabelControlPort
        '
        Me.LabelControlPort.Location = New System.Drawing.Point(20, 58)
        Me.LabelControlPort.Name = "LabelControlPort"
        Me.LabelControlPort.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlPort.Text = "Port"
        '
        'TextEditPort
        '
        Me.TextEditPort.Location = New System.Drawing.Point(140, 55)
        Me.TextEditPort.Name = "TextEditPort"
        Me.TextEditPort.Size = New System.Drawing.Size(320, 24)
        '
        'LabelControlBenutzername
        '
        Me.LabelControlBenutzername.Location = New System.Drawing.Point(20, 93)
        Me.LabelControlBenutzername.Name = "LabelControlBenutzername"
        Me.LabelControlBenutzername.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlBenutzername.Text = "Benutzername"
        '
        'TextEditBenutzername
        '
        Me.TextEditBenutzername.Location = New System.Drawing.Point(140, 90)
        Me.TextEditBenutzername.Name = "TextEditBenutzername"
        Me.TextEditBenutzername.Size = New System.Drawing.Size(320, 24)
        '
        'LabelControlPasswort
        '
        Me.LabelControlPasswort.Location = New System.Drawing.Point(20, 128)
        Me.LabelControlPasswort.Name = "LabelControlPasswort"
        Me.LabelControlPasswort.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlPasswort.Text = "Passwort"
        '
        'TextEditPasswort
        '
        Me.TextEditPasswort.Location = New System.Drawing.Point(140, 125)
        Me.TextEditPasswort.Name = "TextEditPasswort"
        Me.TextEditPasswort.Size = New System.Drawing.Size(320, 24)
        Me.TextEditPasswort.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'LabelControlEmailabsender
        '
        Me.LabelControlEmailabsender.Location = New System.Drawing.Point(20, 163)
        Me.LabelControlEmailabsender.Name = "LabelControlEmailabsender"
        Me.LabelControlEmailabsender.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlEmailabsender.Text = "Absender"
        '
        'TextEditEmailabsender
        '
        Me.TextEditEmailabsender.Location = New System.Drawing.Point(140, 160)
        Me.TextEditEmailabsender.Name = "TextEditEmailabsender"
        Me.TextEditEmailabsender.Size = New System.Drawing.Size(320, 24)
        '
        'LabelControlBetreff
        '
        Me.LabelControlBetreff.Location = New System.Drawing.Point(20, 198)
        Me.LabelControlBetreff.Name = "LabelControlBetreff"
        Me.LabelControlBetreff.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlBetreff.Text = "Betreff"
        '
        'TextEditBetreff
        '
        Me.TextEditBetreff.Location = New System.Drawing.Point(140, 195)
        Me.TextEditBetreff.Name = "TextEditBetreff"
        Me.TextEditBetreff.Size = New System.Drawing.Size(320, 24)
        '
        'LabelControlBody
        '
        Me.LabelControlBody.Location = New System.Drawing.Point(20, 233)
        Me.LabelControlBody.Name = "LabelControlBody"
        Me.LabelControlBody.Size = New System.Drawing.Size(110, 20)
        Me.LabelControlBody.Text = "Text"
        '
        'MemoEditBody
        '
        Me.MemoEditBody.Location = New System.Drawing.Point(140, 230)
        Me.MemoEditBody.Name = "MemoEditBody"
        Me.MemoEditBody.Size = New System.Drawing.Size(320, 90)
        '
        'CheckEditHTML
        '
        Me.CheckEditHTML.Location = New System.Drawing.Point(140, 331)
        Me.CheckEditHTML.Name = "CheckEditHTML"
        Me.CheckEditHTML.Properties.Caption = "HTML"
        Me.CheckEditHTML.Size = New System.Drawing.Size(320, 24)
        '
        'CheckEditSsl
        '
        Me.CheckEditSsl.Location = New System.Drawing.Point(140, 363)
        Me.CheckEditSsl.Name = "CheckEditSsl"
        Me.CheckEditSsl.Properties.Caption = "SSL"
        Me.CheckEditSsl.Size = New System.Drawing.Size(320, 24)
        '
        'BtnSpeichern
        '
        Me.BtnSpeichern.Location = New System.Drawing.Point(250, 405)
        Me.BtnSpeichern.Name = "BtnSpeichern"
        Me.BtnSpeichern.Size = New System.Drawing.Size(100, 30)
        Me.BtnSpeichern.Text = "Speichern"
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(360, 405)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(100, 30)
        Me.BtnAbbrechen.Text = "Abbrechen"
        '
        'frmServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnAbbrechen
        Me.ClientSize = New System.Drawing.Size(480, 455)
        Me.Controls.Add(Me.LabelControlAdresse)
        Me.Controls.Add(Me.TextEditAdresse)
        Me.Controls.Add(Me.LabelControlPort)
        Me.Controls.Add(Me.TextEditPort)
        Me.Controls.Add(Me.LabelControlBenutzername)
        Me.Controls.Add(Me.TextEditBenutzername)
        Me.Controls.Add(Me.LabelControlPasswort)
        Me.Controls.Add(Me.TextEditPasswort)
        Me.Controls.Add(Me.LabelControlEmailabsender)
        Me.Controls.Add(Me.TextEditEmailabsender)
        Me.Controls.Add(Me.LabelControlBetreff)
        Me.Controls.Add(Me.TextEditBetreff)
        Me.Controls.Add(Me.LabelControlBody)
        Me.Controls.Add(Me.MemoEditBody)
        Me.Controls.Add(Me.CheckEditHTML)
        Me.Controls.Add(Me.CheckEditSsl)
        Me.Controls.Add(Me.BtnSpeichern)
        Me.Controls.Add(Me.BtnAbbrechen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "E-Mail Server"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents IXLERENDataSet1 As IxleRen.IXLERENDataSet1
    Friend WithEvents EmailServerTableAdapter As IxleRen.IXLERENDataSet1TableAdapters.EmailServerTableAdapter
    Friend WithEvents LabelControlAdresse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditAdresse As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlBenutzername As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditBenutzername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlPasswort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditPasswort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlEmailabsender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditEmailabsender As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlBetreff As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditBetreff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlBody As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoEditBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckEditHTML As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditSsl As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnSpeichern As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
End Class
