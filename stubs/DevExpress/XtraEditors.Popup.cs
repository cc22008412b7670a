// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors.Popup,
// which the program imports (frmStart.vb) but takes nothing from.
namespace DevExpress.XtraEditors.Popup
{
    internal static class NamespacePlaceholder { }
}
