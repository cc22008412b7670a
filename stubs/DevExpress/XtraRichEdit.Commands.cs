// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Commands.
namespace DevExpress.XtraRichEdit.Commands
{
    // Identifies a rich edit command; here only the type argument of RichEditBarController's base.
    public class RichEditCommandId { }
}
