' Mouse cursor calculator that shows a hand cursor over the editor while the owning
' MyRichEditControl has FormatCalculatorEnabled set, and otherwise uses the standard cursor logic.
Imports DevExpress.Portable.Input
Imports DevExpress.XtraRichEdit.Layout
Imports System.Drawing
Imports DevExpress.XtraRichEdit.Mouse
Imports DevExpress.XtraRichEdit

Imports DevExpress.XtraRichEdit.Utils

Public Class MyMouseCursorCalculator
    Inherits MouseCursorCalculator

    Public Sub New(view As RichEditView)
        MyBase.New(view)
    End Sub

    Public Overrides Function Calculate(hitTestResult As RichEditHitTestResultCore, physicalPoint As Point) As IPortableCursor
        ' When the flag is set, the hit test result and point are not consulted, so the hand
        ' appears at every position.
        If (TryCast(View.Control, MyRichEditControl)).FormatCalculatorEnabled Then
            Return RichEditCursors.Hand
        End If

        Return MyBase.Calculate(hitTestResult, physicalPoint)

    End Function
End Class
