// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraWaitForm.
using System.Windows.Forms;

namespace DevExpress.XtraWaitForm
{
    // A small "please wait" form shown by SplashScreenManager.ShowForm.
    public class WaitForm : XtraEditors.XtraForm
    {
        public WaitForm() { FormBorderStyle = FormBorderStyle.None; StartPosition = FormStartPosition.CenterScreen; ShowInTaskbar = false; }
    }
}
