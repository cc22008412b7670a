// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraLayout.Utils.
namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never }
    // Space inside a layout item; note the order of the arguments: left, right, top, bottom.
    public class Padding
    {
        internal readonly int Left, Right, Top, Bottom;
        public Padding() { }
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
    }
}
