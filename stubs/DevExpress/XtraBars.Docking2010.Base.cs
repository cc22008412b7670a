// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.Base.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.XtraBars.Docking2010.Base
{
    internal static class NamespacePlaceholder { }
}
