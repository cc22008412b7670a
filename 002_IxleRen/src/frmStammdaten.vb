Imports DevExpress.Skins.XtraForm

''' <summary>
''' Stammdaten: Anreden, Titel und Rechtsformen, je eine Seite.
''' </summary>
Public Class frmStammdaten
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function
End Class
