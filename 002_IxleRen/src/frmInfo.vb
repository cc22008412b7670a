Imports DevExpress.Skins.XtraForm

''' <summary>
''' Info: Name und Version des Programms.
''' </summary>
Public Class frmInfo
    Public Sub New()
        InitializeComponent()
        ' Application.ProductVersion is read from the assembly's version attributes, so the label
        ' follows each build without further code.
        LabelControlVersion.Text = "Version " & Application.ProductVersion.ToString()
    End Sub

    Private Sub BtnSchliessen_Click(sender As Object, e As EventArgs) Handles BtnSchliessen.Click
        Me.Close()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        ' The form's own LookAndFeel is passed so the painter draws the border in the current
        ' skin.
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function
End Class
