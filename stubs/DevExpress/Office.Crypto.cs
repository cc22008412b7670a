// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Office.Crypto.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.Office.Crypto
{
    internal static class NamespacePlaceholder { }
}
