// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.API.Native,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.API.Native
{
    public class CharacterProperties
    {
        public object Assign(global::DevExpress.XtraRichEdit.API.Native.CharacterProperties p0) { return default(object); }
    }
    public class CheckBox
    {
        public bool DefaultState { get; set; }
    }
    public class CommentCollection
    {
        public object Create(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0, string p1, System.DateTime p2) { return default(object); }
    }
    public class Document
    {
        private global::DevExpress.XtraRichEdit.API.Native.CommentCollection _Comments;
        public global::DevExpress.XtraRichEdit.API.Native.CommentCollection Comments { get { return _Comments ?? (_Comments = new global::DevExpress.XtraRichEdit.API.Native.CommentCollection()); } set { _Comments = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentCustomProperties _CustomProperties;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentCustomProperties CustomProperties { get { return _CustomProperties ?? (_CustomProperties = new global::DevExpress.XtraRichEdit.API.Native.DocumentCustomProperties()); } set { _CustomProperties = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentProperties _DocumentProperties;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentProperties DocumentProperties { get { return _DocumentProperties ?? (_DocumentProperties = new global::DevExpress.XtraRichEdit.API.Native.DocumentProperties()); } set { _DocumentProperties = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.FormFieldCollection _FormFields;
        public global::DevExpress.XtraRichEdit.API.Native.FormFieldCollection FormFields { get { return _FormFields ?? (_FormFields = new global::DevExpress.XtraRichEdit.API.Native.FormFieldCollection()); } set { _FormFields = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.SectionCollection _Sections;
        public global::DevExpress.XtraRichEdit.API.Native.SectionCollection Sections { get { return _Sections ?? (_Sections = new global::DevExpress.XtraRichEdit.API.Native.SectionCollection()); } set { _Sections = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentRange _Selection;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentRange Selection { get { return _Selection ?? (_Selection = new global::DevExpress.XtraRichEdit.API.Native.DocumentRange()); } set { _Selection = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentTrackChangesOptions _TrackChanges;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentTrackChangesOptions TrackChanges { get { return _TrackChanges ?? (_TrackChanges = new global::DevExpress.XtraRichEdit.API.Native.DocumentTrackChangesOptions()); } set { _TrackChanges = value; } }
        public object AppendSection() { return default(object); }
        public object SaveDocument(string p0, global::DevExpress.XtraRichEdit.DocumentFormat p1) { return default(object); }
        public object SelectAll() { return default(object); }
    }
    public class DocumentCustomProperties
    {
        public object Add(string p0, char[] p1) { return default(object); }
        public object Add(string p0, System.DateTime p1) { return default(object); }
    }
    public class DocumentPosition
    {
    }
    public class DocumentProperties
    {
        public string Title { get; set; }
    }
    public class DocumentRange
    {
        public int Length { get; set; }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentPosition _Start;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentPosition Start { get { return _Start ?? (_Start = new global::DevExpress.XtraRichEdit.API.Native.DocumentPosition()); } set { _Start = value; } }
        public object BeginUpdateDocument() { return default(object); }
        public object EndUpdateDocument(global::DevExpress.XtraRichEdit.API.Native.SubDocument p0) { return default(object); }
    }
    public class DocumentTrackChangesOptions
    {
        public bool Enabled { get; set; }
    }
    public class FieldCollection
    {
        public object Update() { return default(object); }
    }
    public class FormField
    {
        public string Name { get; set; }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentRange _Range;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentRange Range { get { return _Range ?? (_Range = new global::DevExpress.XtraRichEdit.API.Native.DocumentRange()); } set { _Range = value; } }
    }
    public class FormFieldCollection
    {
    }
    public enum HeaderFooterType { First }
    public class ParagraphProperties
    {
        public object Assign(global::DevExpress.XtraRichEdit.API.Native.ParagraphProperties p0) { return default(object); }
    }
    public class ReadOnlyTableCollection
    {
    }
    public class Section
    {
        public object BeginUpdateHeader(global::DevExpress.XtraRichEdit.API.Native.HeaderFooterType p0) { return default(object); }
        public object BeginUpdateHeader(int p0) { return default(object); }
        public object EndUpdateHeader(global::DevExpress.XtraRichEdit.API.Native.SubDocument p0) { return default(object); }
    }
    public class SectionCollection : System.Collections.Generic.List<global::DevExpress.XtraRichEdit.API.Native.Section>
    {
    }
    public class SubDocument
    {
        private global::DevExpress.XtraRichEdit.API.Native.FieldCollection _Fields;
        public global::DevExpress.XtraRichEdit.API.Native.FieldCollection Fields { get { return _Fields ?? (_Fields = new global::DevExpress.XtraRichEdit.API.Native.FieldCollection()); } set { _Fields = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.DocumentRange _Range;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentRange Range { get { return _Range ?? (_Range = new global::DevExpress.XtraRichEdit.API.Native.DocumentRange()); } set { _Range = value; } }
        private global::DevExpress.XtraRichEdit.API.Native.TableCollection _Tables;
        public global::DevExpress.XtraRichEdit.API.Native.TableCollection Tables { get { return _Tables ?? (_Tables = new global::DevExpress.XtraRichEdit.API.Native.TableCollection()); } set { _Tables = value; } }
        public object BeginUpdate() { return default(object); }
        public object BeginUpdateCharacters(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0) { return default(object); }
        public object BeginUpdateParagraphs(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0) { return default(object); }
        public object CreateRange(global::DevExpress.XtraRichEdit.API.Native.DocumentPosition p0, int p1) { return default(object); }
        public object EndUpdate() { return default(object); }
        public object EndUpdateCharacters(global::DevExpress.XtraRichEdit.API.Native.CharacterProperties p0) { return default(object); }
        public object EndUpdateParagraphs(global::DevExpress.XtraRichEdit.API.Native.ParagraphProperties p0) { return default(object); }
        public object GetRtfText(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0) { return default(object); }
        public object GetText(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0) { return default(object); }
    }
    public class Table
    {
        private global::DevExpress.XtraRichEdit.API.Native.TableRow _FirstRow;
        public global::DevExpress.XtraRichEdit.API.Native.TableRow FirstRow { get { return _FirstRow ?? (_FirstRow = new global::DevExpress.XtraRichEdit.API.Native.TableRow()); } set { _FirstRow = value; } }
        public global::DevExpress.XtraRichEdit.API.Native.TableCell this[int p0, int p1] { get { return default(global::DevExpress.XtraRichEdit.API.Native.TableCell); } }
    }
    public class TableCell
    {
        private global::DevExpress.XtraRichEdit.API.Native.DocumentRange _ContentRange;
        public global::DevExpress.XtraRichEdit.API.Native.DocumentRange ContentRange { get { return _ContentRange ?? (_ContentRange = new global::DevExpress.XtraRichEdit.API.Native.DocumentRange()); } set { _ContentRange = value; } }
    }
    public class TableCellCollection
    {
        public int Count { get; set; }
    }
    public class TableCollection
    {
        public object Get(global::DevExpress.XtraRichEdit.API.Native.DocumentRange p0) { return default(object); }
    }
    public class TableRow
    {
        private global::DevExpress.XtraRichEdit.API.Native.TableCellCollection _Cells;
        public global::DevExpress.XtraRichEdit.API.Native.TableCellCollection Cells { get { return _Cells ?? (_Cells = new global::DevExpress.XtraRichEdit.API.Native.TableCellCollection()); } set { _Cells = value; } }
    }
}
