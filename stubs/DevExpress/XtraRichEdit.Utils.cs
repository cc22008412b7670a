// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Utils,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Utils
{
    public class RichEditCursors
    {
        public static global::DevExpress.Portable.Input.IPortableCursor Hand { get; set; }
    }
}
