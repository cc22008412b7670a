Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Internal

''' <summary>
''' Das Textfeld von FrmWord: mit eingeschaltetem Formatpinsel zeigt MyMouseCursorCalculator
''' dessen Mauszeiger.
''' </summary>
Public Class MyRichEditControl
    Inherits RichEditControl

    Public Property FormatCalculatorEnabled As Boolean

    Protected Overrides Function CreateInnerControl() As InnerRichEditControl
        Return New MyInnerControl(Me)
    End Function
End Class
