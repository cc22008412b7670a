<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControlBenutzer = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEditBenutzer = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControlEinheit = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEditEinheit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControlPasswort = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditPasswort = New DevExpress.XtraEditors.TextEdit()
        Me.BtnAnmelden = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAbbrechen = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControlBenutzer
        '
        Me.LabelControlBenutzer.Location = New System.Drawing.Point(20, 23)
        Me.LabelControlBenutzer.Name = "LabelControlBenutzer"
        Me.LabelControlBenutzer.Size = New System.Drawing.Size(90, 20)
        Me.LabelControlBenutzer.Text = "Benutzer"
        '
        'LookUpEditBenutzer
        '
        Me.LookUpEditBenutzer.Location = New System.Drawing.Point(120, 20)
        Me.LookUpEditBenutzer.Name = "LookUpEditBenutzer"
        Me.LookUpEditBenutzer.Size = New System.Drawing.Size(260, 24)
        Me.LookUpEditBenutzer.TabIndex = 0
        '
        'LabelControlEinheit
        '
        Me.LabelControlEinheit.Location = New System.Drawing.Point(20, 58)
        Me.LabelControlEinheit.Name = "LabelControlEinheit"
        Me.LabelControlEinheit.Size = New System.Drawing.Size(90, 20)
        Me.LabelControlEinheit.Text = "Einheit"
        '
        'LookUpEditEinheit
        '
        Me.LookUpEditEinheit.Location = New System.Drawing.Point(120, 55)
        Me.LookUpEditEinheit.Name = "LookUpEditEinheit"
        Me.LookUpEditEinheit.Size = New System.Drawing.Size(260, 24)
        Me.LookUpEditEinheit.TabIndex = 1
        '
        'LabelControlPasswort
        '
        Me.LabelControlPasswort.Location = New System.Drawing.Point(20, 93)
        Me.LabelControlPasswort.Name = "LabelControlPasswort"
        Me.LabelControlPasswort.Size = New System.Drawing.Size(90, 20)
        Me.LabelControlPasswort.Text = "Passwort"
        '
        'TextEditPasswort
        '
        Me.TextEditPasswort.Location = New System.Drawing.Point(120, 90)
        Me.TextEditPasswort.Name = "TextEditPasswort"
        Me.TextEditPasswort.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditPasswort.Size = New System.Drawing.Size(260, 24)
        Me.TextEditPasswort.TabIndex = 2
        '
        'BtnAnmelden
        '
        Me.BtnAnmelden.Appearance.ForeColor = System.Drawing.Color.White
        Me.BtnAnmelden.Location = New System.Drawing.Point(170, 135)
        Me.BtnAnmelden.Name = "BtnAnmelden"
        Me.BtnAnmelden.Size = New System.Drawing.Size(100, 30)
        Me.BtnAnmelden.TabIndex = 3
        Me.BtnAnmelden.Text = "Anmelden"
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnAbbrechen.Location = New System.Drawing.Point(280, 135)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(100, 30)
        Me.BtnAbbrechen.TabIndex = 4
        Me.BtnAbbrechen.Text = "Abbrechen"
        '
        'frmLogin
        '
        Me.AcceptButton = Me.BtnAnmelden
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnAbbrechen
        Me.ClientSize = New System.Drawing.Size(400, 185)
        Me.Controls.Add(Me.LabelControlBenutzer)
        Me.Controls.Add(Me.LookUpEditBenutzer)
        Me.Controls.Add(Me.LabelControlEinheit)
        Me.Controls.Add(Me.LookUpEditEinheit)
        Me.Controls.Add(Me.LabelControlPasswort)
        Me.Controls.Add(Me.TextEditPasswort)
        Me.Controls.Add(Me.BtnAnmelden)
        Me.Controls.Add(Me.BtnAbbrechen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anmeldung"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControlBenutzer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEditBenutzer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControlEinheit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEditEinheit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControlPasswort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditPasswort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnAnmelden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAbbrechen As DevExpress.XtraEditors.SimpleButton
End Class
