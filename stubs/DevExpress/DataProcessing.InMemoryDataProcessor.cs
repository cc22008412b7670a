// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.DataProcessing.InMemoryDataProcessor.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.DataProcessing.InMemoryDataProcessor
{
    internal static class NamespacePlaceholder { }
}
