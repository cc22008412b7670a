// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors.Mask.Design,
// which the program imports (frmStart.vb) but takes nothing from.
namespace DevExpress.XtraEditors.Mask.Design
{
    internal static class NamespacePlaceholder { }
}
