// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.XtraBars.Docking
{
    internal static class NamespacePlaceholder { }
}
