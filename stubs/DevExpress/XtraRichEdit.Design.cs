// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Design.
namespace DevExpress.XtraRichEdit.Design
{
    // Font size combo of the ribbon (designer only).
    public class RepositoryItemRichEditFontSizeEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    {
        public RichEditControl Control { get; set; }
    }
}
