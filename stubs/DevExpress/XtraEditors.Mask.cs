// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraEditors.Mask,
// only the types and members that the program uses.
namespace DevExpress.XtraEditors.Mask
{
    public class MaskSettings
    {
        public object Set(string p0, string p1) { return default(object); }
        public object Set(string p0, System.Type p1) { return default(object); }
    }
}
