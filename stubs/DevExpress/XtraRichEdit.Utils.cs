// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Utils.
using System.Windows.Forms;
using DevExpress.Portable.Input;

namespace DevExpress.XtraRichEdit.Utils
{
    public static class RichEditCursors
    {
        public static IPortableCursor Hand { get; } = new WinCursor(Cursors.Hand);
        internal static IPortableCursor IBeam { get; } = new WinCursor(Cursors.IBeam);
        internal static IPortableCursor Default { get; } = new WinCursor(Cursors.Default);
    }

    // An IPortableCursor that is a Windows Forms cursor.
    internal sealed class WinCursor : IPortableCursor
    {
        public WinCursor(Cursor cursor) { Cursor = cursor; }
        public Cursor Cursor { get; }
    }
}
