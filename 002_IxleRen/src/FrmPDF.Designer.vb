<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmPDF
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
        Me.AxCoPDFXCview1 = New AxPDFXCviewAxLib.AxCoPDFXCview()
        CType(Me.AxCoPDFXCview1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxCoPDFXCview1
        '
        Me.AxCoPDFXCview1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxCoPDFXCview1.Enabled = True
        Me.AxCoPDFXCview1.Location = New System.Drawing.Point(0, 0)
        Me.AxCoPDFXCview1.Name = "AxCoPDFXCview1"
        Me.AxCoPDFXCview1.Size = New System.Drawing.Size(1200, 800)
        Me.AxCoPDFXCview1.TabIndex = 0
        '
        'FrmPDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.AxCoPDFXCview1)
        Me.Name = "FrmPDF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PDF"
        CType(Me.AxCoPDFXCview1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AxCoPDFXCview1 As AxPDFXCviewAxLib.AxCoPDFXCview
End Class
