// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.ToolbarForm.
// The tool bar manager of a ToolbarForm; the forms here use it only in the designer, so it is a plain BarManager.
using System.ComponentModel;

namespace DevExpress.XtraBars.ToolbarForm
{
    public class ToolbarFormManager : BarManager
    {
        public ToolbarFormManager() { }
        public ToolbarFormManager(IContainer container) : base(container) { }
    }
}
