// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Layout,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Layout
{
    public class RichEditHitTestResultCore
    {
    }
}
