// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Mouse.
using System.Drawing;
using DevExpress.Portable.Input;
using DevExpress.XtraRichEdit.Layout;
using DevExpress.XtraRichEdit.Utils;

namespace DevExpress.XtraRichEdit.Mouse
{
    // Picks the mouse cursor over the editor; RichEditControl asks it on every mouse move.
    public class MouseCursorCalculator
    {
        public MouseCursorCalculator(RichEditView view) { View = view; }
        public RichEditView View { get; }
        public virtual IPortableCursor Calculate(RichEditHitTestResultCore hitTestResult, Point physicalPoint)
        {
            if (hitTestResult != null && View?.Control != null && View.Control.IsCheckBoxAt(hitTestResult.Position))
                return RichEditCursors.Hand;
            return hitTestResult != null && hitTestResult.Position >= 0 ? RichEditCursors.IBeam : RichEditCursors.Default;
        }
    }
}
