// Stand-in for the DevExpress WinForms suite, which no registry serves: XtraForm and XtraUserControl
// (namespace DevExpress.XtraEditors) on plain Windows Forms Form and UserControl.
using System.Windows.Forms;

namespace DevExpress.XtraEditors
{
    // A skinned form. The skin is not painted: the plain Windows Forms border and caption are used, so
    // CreateFormBorderPainter is not called by the form.
    public class XtraForm : Form
    {
        Utils.AppearanceObject appearance; FormIconOptions iconOptions; LookAndFeel.UserLookAndFeel lookAndFeel;
        public Utils.AppearanceObject Appearance => appearance ?? (appearance = new Utils.AppearanceObject());
        public FormIconOptions IconOptions => iconOptions ?? (iconOptions = new FormIconOptions());
        public LookAndFeel.UserLookAndFeel LookAndFeel => lookAndFeel ?? (lookAndFeel = new LookAndFeel.UserLookAndFeel());
        protected virtual Skins.XtraForm.FormPainter CreateFormBorderPainter() => null;
    }

    public class XtraUserControl : UserControl { }
}
