// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Internal.
using DevExpress.XtraRichEdit.Mouse;

namespace DevExpress.XtraRichEdit.Internal
{
    // Implemented by RichEditControl: the control that owns an inner control.
    public interface IInnerRichEditControlOwner { }

    // The editor's engine behind RichEditControl (RichEditControl.CreateInnerControl makes it). Here it holds
    // the view and the mouse cursor calculator.
    public class InnerRichEditControl
    {
        MouseCursorCalculator cursorCalculator;
        public InnerRichEditControl(IInnerRichEditControlOwner owner)
        {
            Owner = owner;
            ActiveView = new RichEditView(owner as RichEditControl);
        }
        internal IInnerRichEditControlOwner Owner { get; }
        public RichEditView ActiveView { get; }
        protected virtual MouseCursorCalculator CreateMouseCursorCalculator() => new MouseCursorCalculator(ActiveView);
        internal MouseCursorCalculator MouseCursorCalculator => cursorCalculator ?? (cursorCalculator = CreateMouseCursorCalculator());
    }
}
