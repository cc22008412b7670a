// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraWaitForm,
// only the types and members that the program uses.
namespace DevExpress.XtraWaitForm
{
    public class WaitForm : System.Windows.Forms.Form
    {
    }
}
