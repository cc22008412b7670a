// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.DashboardWin.Commands.
// The program only imports this namespace; the placeholder type lets the Imports resolve.
namespace DevExpress.DashboardWin.Commands
{
    internal static class NamespacePlaceholder { }
}
