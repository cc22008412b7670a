// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit
{
    public delegate void CalculateDocumentVariableEventHandler(object sender, global::DevExpress.XtraRichEdit.CalculateDocumentVariableEventArgs e);
    public delegate void HeaderFooterEditingEventHandler(object sender, System.EventArgs e);
    public class BookmarkOptions
    {
        public System.Drawing.Color Color { get; set; }
        public global::DevExpress.XtraRichEdit.RichEditBookmarkVisibility Visibility { get; set; }
    }
    public class CalculateDocumentVariableEventArgs : System.EventArgs
    {
        public bool Handled { get; set; }
        public object Value { get; set; }
        public string VariableName { get; set; }
    }
    public class DocumentFormat
    {
        public static global::DevExpress.XtraRichEdit.DocumentFormat Doc { get; set; }
        public static global::DevExpress.XtraRichEdit.DocumentFormat OpenXml { get; set; }
    }
    public class DocumentSaveOptions
    {
        private global::DevExpress.XtraRichEdit.DocumentFormat _CurrentFormat;
        public global::DevExpress.XtraRichEdit.DocumentFormat CurrentFormat { get { return _CurrentFormat ?? (_CurrentFormat = new global::DevExpress.XtraRichEdit.DocumentFormat()); } set { _CurrentFormat = value; } }
        private global::DevExpress.XtraRichEdit.DocumentFormat _DefaultFormat;
        public global::DevExpress.XtraRichEdit.DocumentFormat DefaultFormat { get { return _DefaultFormat ?? (_DefaultFormat = new global::DevExpress.XtraRichEdit.DocumentFormat()); } set { _DefaultFormat = value; } }
    }
    public class HeaderFooterEditingEventArgs : System.EventArgs
    {
    }
    public enum RichEditBookmarkVisibility { Visible }
    public class RichEditControl : System.Windows.Forms.Control
    {
        private global::DevExpress.XtraRichEdit.API.Native.Document _Document;
        public global::DevExpress.XtraRichEdit.API.Native.Document Document { get { return _Document ?? (_Document = new global::DevExpress.XtraRichEdit.API.Native.Document()); } set { _Document = value; } }
        public bool IsFloatingObjectSelected { get; set; }
        public global::DevExpress.Utils.Menu.IDXMenuManager MenuManager { get; set; }
        public bool Modified { get; set; }
        private global::DevExpress.XtraRichEdit.RichEditControlOptions _Options;
        public global::DevExpress.XtraRichEdit.RichEditControlOptions Options { get { return _Options ?? (_Options = new global::DevExpress.XtraRichEdit.RichEditControlOptions()); } set { _Options = value; } }
        public bool ReadOnly { get; set; }
        public object BeginUpdate() { return default(object); }
        public object DeselectAll() { return default(object); }
        public object EndUpdate() { return default(object); }
        public object IsSelectionInTable() { return default(object); }
        public object LoadDocument(System.IO.Stream p0, global::DevExpress.XtraRichEdit.DocumentFormat p1) { return default(object); }
        public object LoadDocument(string p0, global::DevExpress.XtraRichEdit.DocumentFormat p1) { return default(object); }
        public object SelectAll() { return default(object); }
        public event global::DevExpress.XtraRichEdit.CalculateDocumentVariableEventHandler CalculateDocumentVariable;
        public event global::DevExpress.XtraRichEdit.HeaderFooterEditingEventHandler FinishHeaderFooterEditing;
        public event System.EventHandler SelectionChanged;
        public event global::DevExpress.XtraRichEdit.HeaderFooterEditingEventHandler StartHeaderFooterEditing;
    }
    public class RichEditControlOptions
    {
        private global::DevExpress.XtraRichEdit.BookmarkOptions _Bookmarks;
        public global::DevExpress.XtraRichEdit.BookmarkOptions Bookmarks { get { return _Bookmarks ?? (_Bookmarks = new global::DevExpress.XtraRichEdit.BookmarkOptions()); } set { _Bookmarks = value; } }
        private global::DevExpress.XtraRichEdit.DocumentSaveOptions _DocumentSaveOptions;
        public global::DevExpress.XtraRichEdit.DocumentSaveOptions DocumentSaveOptions { get { return _DocumentSaveOptions ?? (_DocumentSaveOptions = new global::DevExpress.XtraRichEdit.DocumentSaveOptions()); } set { _DocumentSaveOptions = value; } }
    }
    public class RichEditView
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
    }
}
