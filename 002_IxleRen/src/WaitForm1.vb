''' <summary>
''' Wartefenster, solange FrmWord ein Dokument lädt oder speichert.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(260, 70)
        Me.Controls.Add(New Label With {.Text = "Bitte warten ...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub
End Class
