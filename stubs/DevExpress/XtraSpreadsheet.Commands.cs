// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraSpreadsheet.Commands.
// The program only imports this namespace; the type below just makes it exist.
namespace DevExpress.XtraSpreadsheet.Commands
{
    internal static class NamespaceAnchor { }
}
