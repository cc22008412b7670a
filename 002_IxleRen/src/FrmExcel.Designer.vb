<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmExcel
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
        Me.PanelControlBefehle = New DevExpress.XtraEditors.PanelControl()
        Me.BtnSpeichern = New DevExpress.XtraEditors.SimpleButton()
        Me.SpreadsheetControl1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        CType(Me.PanelControlBefehle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlBefehle.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControlBefehle
        '
        Me.PanelControlBefehle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlBefehle.Controls.Add(Me.BtnSpeichern)
        Me.PanelControlBefehle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControlBefehle.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlBefehle.Name = "PanelControlBefehle"
        Me.PanelControlBefehle.Size = New System.Drawing.Size(1200, 49)
        Me.PanelControlBefehle.TabIndex = 0
        '
        'BtnSpeichern
        '
        Me.BtnSpeichern.Location = New System.Drawing.Point(10, 5)
        Me.BtnSpeichern.Name = "BtnSpeichern"
        Me.BtnSpeichern.Size = New System.Drawing.Size(136, 39)
        Me.BtnSpeichern.TabIndex = 0
        Me.BtnSpeichern.Text = "SPEICHERN"
        '
        'SpreadsheetControl1
        '
        Me.SpreadsheetControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpreadsheetControl1.Location = New System.Drawing.Point(0, 49)
        Me.SpreadsheetControl1.Name = "SpreadsheetControl1"
        Me.SpreadsheetControl1.Size = New System.Drawing.Size(1200, 751)
        Me.SpreadsheetControl1.TabIndex = 1
        '
        'FrmExcel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.SpreadsheetControl1)
        Me.Controls.Add(Me.PanelControlBefehle)
        Me.Name = "FrmExcel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Excel"
        CType(Me.PanelControlBefehle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlBefehle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControlBefehle As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnSpeichern As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SpreadsheetControl1 As DevExpress.XtraSpreadsheet.SpreadsheetControl
End Class
