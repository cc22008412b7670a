<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
        Me.LabelControlName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlVersion = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSchliessen = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControlName
        '
        Me.LabelControlName.Location = New System.Drawing.Point(20, 20)
        Me.LabelControlName.Name = "LabelControlName"
        Me.LabelControlName.Size = New System.Drawing.Size(360, 24)
        Me.LabelControlName.Text = "GARRIBEX BOARD"
        '
        'LabelControlVersion
        '
        Me.LabelControlVersion.Location = New System.Drawing.Point(20, 55)
        Me.LabelControlVersion.Name = "LabelControlVersion"
        Me.LabelControlVersion.Size = New System.Drawing.Size(360, 24)
        '
        'BtnSchliessen
        '
        Me.BtnSchliessen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSchliessen.Location = New System.Drawing.Point(280, 95)
        Me.BtnSchliessen.Name = "BtnSchliessen"
        Me.BtnSchliessen.Size = New System.Drawing.Size(100, 30)
        Me.BtnSchliessen.TabIndex = 0
        Me.BtnSchliessen.Text = "Schließen"
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSchliessen
        Me.ClientSize = New System.Drawing.Size(400, 145)
        Me.Controls.Add(Me.LabelControlName)
        Me.Controls.Add(Me.LabelControlVersion)
        Me.Controls.Add(Me.BtnSchliessen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmInfo"
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControlName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSchliessen As DevExpress.XtraEditors.SimpleButton
End Class
