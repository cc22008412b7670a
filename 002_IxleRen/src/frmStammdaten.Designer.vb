<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStammdaten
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
        Me.TabControlStammdaten = New System.Windows.Forms.TabControl()
        Me.TabPageAnrede = New System.Windows.Forms.TabPage()
        Me.TabPageTitel = New System.Windows.Forms.TabPage()
        Me.TabPageRechtsform = New System.Windows.Forms.TabPage()
        Me.UCAnrede1 = New IxleRen.UCAnrede()
        Me.UCTitel1 = New IxleRen.UCTitel()
        Me.UCRechtsform1 = New IxleRen.UCRechtsform()
        Me.TabControlStammdaten.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlStammdaten
        '
        Me.TabControlStammdaten.Controls.Add(Me.TabPageAnrede)
        Me.TabControlStammdaten.Controls.Add(Me.TabPageTitel)
        Me.TabControlStammdaten.Controls.Add(Me.TabPageRechtsform)
        Me.TabControlStammdaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlStammdaten.Name = "TabControlStammdaten"
        '
        'TabPageAnrede
        '
        Me.TabPageAnrede.Controls.Add(Me.UCAnrede1)
        Me.TabPageAnrede.Name = "TabPageAnrede"
        Me.TabPageAnrede.Text = "Anrede"
        '
        'TabPageTitel
        '
        Me.TabPageTitel.Controls.Add(Me.UCTitel1)
        Me.TabPageTitel.Name = "TabPageTitel"
        Me.TabPageTitel.Text = "Titel"
        '
        'TabPageRechtsform
        '
        Me.TabPageRechtsform.Controls.Add(Me.UCRechtsform1)
        Me.TabPageRechtsform.Name = "TabPageRechtsform"
        Me.TabPageRechtsform.Text = "Rechtsform"
        '
        'UCAnrede1
        '
        Me.UCAnrede1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCAnrede1.Name = "UCAnrede1"
        '
        'UCTitel1
        '
        Me.UCTitel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCTitel1.Name = "UCTitel1"
        '
        'UCRechtsform1
        '
        Me.UCRechtsform1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCRechtsform1.Name = "UCRechtsform1"
        '
        'frmStammdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.TabControlStammdaten)
        Me.Name = "frmStammdaten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stammdaten"
        Me.TabControlStammdaten.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControlStammdaten As System.Windows.Forms.TabControl
    Friend WithEvents TabPageAnrede As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTitel As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRechtsform As System.Windows.Forms.TabPage
    Friend WithEvents UCAnrede1 As IxleRen.UCAnrede
    Friend WithEvents UCTitel1 As IxleRen.UCTitel
    Friend WithEvents UCRechtsform1 As IxleRen.UCRechtsform
End Class
