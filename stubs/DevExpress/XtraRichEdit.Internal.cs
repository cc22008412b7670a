// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Internal,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Internal
{
    public interface IInnerRichEditControlOwner { }
    public class InnerRichEditControl
    {
        public InnerRichEditControl(global::DevExpress.XtraRichEdit.Internal.IInnerRichEditControlOwner p0) { }
        public InnerRichEditControl() { }
        private global::DevExpress.XtraRichEdit.RichEditView _ActiveView;
        public global::DevExpress.XtraRichEdit.RichEditView ActiveView { get { return _ActiveView ?? (_ActiveView = new global::DevExpress.XtraRichEdit.RichEditView()); } set { _ActiveView = value; } }
        // override: CreateMouseCursorCalculator Protected Overrides×1 () As DevExpress.XtraRichEdit.Mouse.MouseCursorCalculator×1
    }
}
