' Paints a form's caption bar with a flat blue fill and bold white Arial title text. The two
' overrides replace the base FormPainter's background and text drawing, so the skin's own caption
' look is not used.
Imports DevExpress.Skins.XtraForm
Imports DevExpress.Skins
Imports DevExpress.Utils.Drawing
Public Class MyFormPainter
    Inherits FormPainter

    ''' <summary>
    ''' Shared by every instance, so every caption painted by this class uses the same 11-point bold
    ''' font.
    ''' </summary>
    Private Shared ReadOnly captionFont As New Font("Arial", 11, FontStyle.Bold)

    Public Sub New(ByVal owner As Control, ByVal provider As ISkinProvider)
        MyBase.New(owner, provider)
    End Sub

    Protected Overrides Sub DrawBackground(ByVal cache As GraphicsCache)
        ' Fills only CaptionBounds, and the base drawing is not called, so the skin background
        ' never appears under the caption.
        cache.FillRectangle(Color.FromArgb(78, 109, 156), CaptionBounds)
    End Sub

    Protected Overrides Sub DrawText(ByVal cache As GraphicsCache)
        Dim myString = Text
        ' A null or empty title, or no room for text, leaves the caption as the blue fill alone.
        If myString Is Nothing OrElse myString.Length = 0 OrElse TextBounds.IsEmpty Then
            Exit Sub
        End If
        Dim app As New DevExpress.Utils.AppearanceObject(GetDefaultAppearance())
        app.Font = captionFont
        app.ForeColor = Color.White
        app.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        ' The box keeps the full width of TextBounds but takes the height of one line in
        ' captionFont, centred inside TextBounds, so the title sits in the vertical middle of the
        ' bar.
        Dim r As Rectangle = RectangleHelper.GetCenterBounds(TextBounds, New Size(TextBounds.Width, app.CalcDefaultTextSize(cache.Graphics).Height))
        ' The shadow is drawn first so the white text paints over it.
        DrawTextShadow(cache, app, r)
        cache.DrawString(Text, app.Font, app.GetForeBrush(cache), r, app.GetStringFormat())
    End Sub

End Class
