// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Commands,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.Commands
{
    public class CommandBarController : System.ComponentModel.Component
    {
        private global::DevExpress.XtraBars.Commands.CommandBarItemCollection _BarItems;
        public global::DevExpress.XtraBars.Commands.CommandBarItemCollection BarItems { get { return _BarItems ?? (_BarItems = new global::DevExpress.XtraBars.Commands.CommandBarItemCollection()); } set { _BarItems = value; } }
    }
    public class CommandBarItemCollection
    {
        public object Add(global::DevExpress.XtraRichEdit.UI.FileNewItem p0) { return default(object); }
        public object Add(global::DevExpress.XtraRichEdit.UI.FileOpenItem p0) { return default(object); }
        public object Add(global::DevExpress.XtraRichEdit.UI.RedoItem p0) { return default(object); }
        public object Add(global::DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem p0) { return default(object); }
        public object Add(global::DevExpress.XtraRichEdit.UI.UndoItem p0) { return default(object); }
    }
    public class ControlCommandBarControllerBase<RichEditControl,RichEditCommandId>
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
}
