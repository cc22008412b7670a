// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Dialogs.
// The program only imports this namespace; the type below just makes it exist.
namespace DevExpress.XtraRichEdit.Dialogs
{
    internal static class NamespaceAnchor { }
}
