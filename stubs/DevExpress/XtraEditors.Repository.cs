// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraEditors.Repository,
// only the types and members that the program uses.
namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItem : System.ComponentModel.Component
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        public bool AutoHeight { get; set; }
        public string Name { get; set; }
        public object BeginUpdate() { return default(object); }
        public object EndUpdate() { return default(object); }
    }
    public class RepositoryItemButtonEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    {
        private global::DevExpress.XtraEditors.Controls.EditorButtonCollection _Buttons;
        public global::DevExpress.XtraEditors.Controls.EditorButtonCollection Buttons { get { return _Buttons ?? (_Buttons = new global::DevExpress.XtraEditors.Controls.EditorButtonCollection()); } set { _Buttons = value; } }
        public global::DevExpress.XtraEditors.Controls.TextEditStyles TextEditStyle { get; set; }
    }
    public class RepositoryItemCheckEdit : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        public string Caption { get; set; }
        public global::DevExpress.Utils.HorzAlignment ContentAlignment { get; set; }
        public global::DevExpress.Utils.HorzAlignment GlyphAlignment { get; set; }
    }
    public class RepositoryItemCheckedComboBoxEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    {
        public object DataSource { get; set; }
        public string DisplayMember { get; set; }
        private global::DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection _Items;
        public global::DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection()); } set { _Items = value; } }
        public string ValueMember { get; set; }
    }
    public class RepositoryItemCollection : System.Collections.Generic.List<global::DevExpress.XtraEditors.Repository.RepositoryItem>
    {
        public object Add(global::DevExpress.XtraEditors.Repository.RepositoryItem p0) { return default(object); }
        public object AddRange(global::DevExpress.XtraEditors.Repository.RepositoryItem[] p0) { return default(object); }
    }
    public class RepositoryItemComboBox : global::DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    {
        public int DropDownRows { get; set; }
        public bool ItemAutoHeight { get; set; }
        private global::DevExpress.XtraEditors.Controls.ComboBoxItemCollection _Items;
        public global::DevExpress.XtraEditors.Controls.ComboBoxItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.XtraEditors.Controls.ComboBoxItemCollection()); } set { _Items = value; } }
    }
    public class RepositoryItemDateEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit _CalendarTimeProperties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit CalendarTimeProperties { get { return _CalendarTimeProperties ?? (_CalendarTimeProperties = new global::DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()); } set { _CalendarTimeProperties = value; } }
    }
    public class RepositoryItemFontEdit : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
    }
    public class RepositoryItemLookUpEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase
    {
        private global::DevExpress.Utils.AppearanceObject _AppearanceDropDownHeader;
        public global::DevExpress.Utils.AppearanceObject AppearanceDropDownHeader { get { return _AppearanceDropDownHeader ?? (_AppearanceDropDownHeader = new global::DevExpress.Utils.AppearanceObject()); } set { _AppearanceDropDownHeader = value; } }
        private global::DevExpress.XtraEditors.Controls.LookUpColumnInfoCollection _Columns;
        public global::DevExpress.XtraEditors.Controls.LookUpColumnInfoCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraEditors.Controls.LookUpColumnInfoCollection()); } set { _Columns = value; } }
        public bool ShowFooter { get; set; }
        public bool ShowHeader { get; set; }
        public object PopulateColumns() { return default(object); }
    }
    public class RepositoryItemLookUpEditBase : global::DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    {
        public object DataSource { get; set; }
        public string DisplayMember { get; set; }
        public string NullText { get; set; }
        public string ValueMember { get; set; }
        public object GetKeyValueByDisplayText(string p0) { return default(object); }
    }
    public class RepositoryItemMemoEdit : global::DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    {
        public int LinesCount { get; set; }
    }
    public class RepositoryItemPopupBase
    {
        private global::DevExpress.Utils.AppearanceObject _AppearanceDropDown;
        public global::DevExpress.Utils.AppearanceObject AppearanceDropDown { get { return _AppearanceDropDown ?? (_AppearanceDropDown = new global::DevExpress.Utils.AppearanceObject()); } set { _AppearanceDropDown = value; } }
        public bool PopupSizeable { get; set; }
    }
    public class RepositoryItemTextEdit : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
        private global::DevExpress.XtraEditors.Mask.MaskSettings _MaskSettings;
        public global::DevExpress.XtraEditors.Mask.MaskSettings MaskSettings { get { return _MaskSettings ?? (_MaskSettings = new global::DevExpress.XtraEditors.Mask.MaskSettings()); } set { _MaskSettings = value; } }
        public char PasswordChar { get; set; }
    }
    public class RepositoryItemTimeEdit
    {
    }
}
