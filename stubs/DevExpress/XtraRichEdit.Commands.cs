// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Commands,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Commands
{
    public class RichEditCommandId
    {
    }
}
