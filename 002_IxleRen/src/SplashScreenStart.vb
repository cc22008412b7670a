''' <summary>
''' Startbild des Hauptfensters.
''' </summary>
Public Class SplashScreenStart
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    ''' <summary>
    ''' Builds the whole splash in code as a borderless 400 by 160 window, centred on screen and
    ''' kept off the taskbar.
    ''' </summary>
    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.BackColor = Color.FromArgb(78, 109, 156)
        Me.ClientSize = New Size(400, 160)
        ' The label fills the client area, so its centred text sits in the middle of the window.
        Me.Controls.Add(New Label With {.Text = "GARRIBEX BOARD", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = Color.White, .Font = stdFontInfo})
    End Sub
End Class
