// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraDialogs,
// which the program imports (frmStart.2.vb) but takes nothing from.
namespace DevExpress.XtraDialogs
{
    internal static class NamespacePlaceholder { }
}
