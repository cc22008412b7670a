// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Spreadsheet.
// The program only imports this namespace; the type below just makes it exist.
namespace DevExpress.Spreadsheet
{
    internal static class NamespaceAnchor { }
}
