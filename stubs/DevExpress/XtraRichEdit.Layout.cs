// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Layout.
namespace DevExpress.XtraRichEdit.Layout
{
    // What lies under the mouse: here the text position under the pointer (-1 outside the text).
    public class RichEditHitTestResultCore
    {
        internal RichEditHitTestResultCore(int position) { Position = position; }
        internal int Position { get; }
    }
}
