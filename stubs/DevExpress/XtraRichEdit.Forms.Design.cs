// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.Forms.Design,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.Forms.Design
{
    public class RepositoryItemBorderLineStyle : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
    public class RepositoryItemBorderLineWeight : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
    public class RepositoryItemFloatingObjectOutlineWeight : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
}
