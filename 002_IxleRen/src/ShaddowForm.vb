' Sized and placed as given, this form shows the wrapped form modally once it appears, then closes
' itself when that dialog returns.
Imports System.Windows.Forms
Public Class ShaddowForm
    Private _Form As Form

    Public Sub New(ByVal myForm As Form, ByVal mySize As Size, ByVal myLocationPoint As Point)
        _Form = myForm
        InitializeComponent()
        ' These are set after InitializeComponent so that designer values don't override them.
        Size = mySize
        Location = myLocationPoint
        Me.Size = mySize
        Me.ShowInTaskbar = False
    End Sub


    Private Sub ShaddowForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        _Form.WindowState = FormWindowState.Normal
        '必須設定中心，因為使用StartPosition.CenterParent只是以程式啟動時，跳出來的視窗會正確顯示，若使用中，將會使用其他
        _Form.StartPosition = FormStartPosition.CenterParent
        ' This call blocks until the wrapped form closes.
        _Form.ShowDialog()
        Me.Close()
    End Sub


End Class
