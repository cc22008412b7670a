// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.DragDrop.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.Utils.DragDrop
{
    internal static class NamespacePlaceholder { }
}
