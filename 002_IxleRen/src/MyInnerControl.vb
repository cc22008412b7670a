' Rich edit inner control that swaps in MyMouseCursorCalculator, built on the control's active
' view, as its mouse cursor calculator.
Imports DevExpress.XtraRichEdit.Internal
Imports DevExpress.XtraRichEdit.Mouse
Imports DevExpress.XtraRichEdit

Public Class MyInnerControl
    Inherits InnerRichEditControl

    Public Sub New(ByVal owner As IInnerRichEditControlOwner)
        MyBase.New(owner)
    End Sub


    Protected Overrides Function CreateMouseCursorCalculator() As MouseCursorCalculator
        Return New MyMouseCursorCalculator(ActiveView)
    End Function
End Class
