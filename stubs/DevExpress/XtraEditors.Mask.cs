// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors.Mask.
// The input masks are kept as settings only; the editors don't enforce them.
namespace DevExpress.XtraEditors.Mask
{
    public class MaskSettings
    {
        readonly System.Collections.Generic.Dictionary<string, object> values = new System.Collections.Generic.Dictionary<string, object>();
        public void Set(string name, object value) { values[name] = value; }
    }
}
