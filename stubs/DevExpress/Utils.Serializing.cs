// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Serializing.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.Utils.Serializing
{
    internal static class NamespacePlaceholder { }
}
