// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Mouse,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Mouse
{
    public class MouseCursorCalculator
    {
        public MouseCursorCalculator(global::DevExpress.XtraRichEdit.RichEditView p0) { }
        public MouseCursorCalculator() { }
        private global::DevExpress.XtraRichEdit.RichEditView _View;
        public global::DevExpress.XtraRichEdit.RichEditView View { get { return _View ?? (_View = new global::DevExpress.XtraRichEdit.RichEditView()); } set { _View = value; } }
        public object Calculate(global::DevExpress.XtraRichEdit.Layout.RichEditHitTestResultCore p0, System.Drawing.Point p1) { return default(object); }
        // override: Calculate Public Overrides×1 (DevExpress.XtraRichEdit.Layout.RichEditHitTestResultCore, Point) As DevExpress.Portable.Input.IPortableCursor×1
    }
}
