// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Design,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Design
{
    public class RepositoryItemRichEditFontSizeEdit : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
}
