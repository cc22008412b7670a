// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors.Repository,
// the editors' property objects ("repository items"). An editor's Properties is its repository item; a
// grid or tree list also hands plain repository items out as cell editors.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>
    /// Repository items keep an editor's settings and call back into the owning BaseEdit through
    /// Changed, which BeginUpdate and EndUpdate hold off until the outermost EndUpdate. Lookup
    /// items read their rows through BoundList. Several settings are only stored here and change
    /// nothing on screen, unlike DevExpress, where they affect the editor: Appearance, AutoHeight,
    /// the drop-down appearance and PopupSizeable.
    /// </summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        AppearanceObject appearance;
        int updateLock;
        internal BaseEdit OwnerEdit;
        public AppearanceObject Appearance { get { return appearance ?? (appearance = new AppearanceObject()); } set { appearance = value; } }
        public bool AutoHeight { get; set; } = true;
        public string Name { get; set; }
        public void BeginUpdate() { updateLock++; }
        public void EndUpdate() { if (updateLock > 0) updateLock--; Changed(); }
        void ISupportInitialize.BeginInit() { BeginUpdate(); }
        void ISupportInitialize.EndInit() { EndUpdate(); }
        // Tells the owning editor that a setting it shows has changed.
        internal void Changed() { if (updateLock == 0) OwnerEdit?.OnPropertiesChanged(); }
    }
    public class RepositoryItemCollection : System.Collections.Generic.List<RepositoryItem> { }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        char passwordChar;
        DevExpress.XtraEditors.Mask.MaskSettings maskSettings;
        public DevExpress.XtraEditors.Mask.MaskSettings MaskSettings { get { return maskSettings ?? (maskSettings = new DevExpress.XtraEditors.Mask.MaskSettings()); } }
        public char PasswordChar { get { return passwordChar; } set { passwordChar = value; Changed(); } }
    }
    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public int LinesCount { get; set; }
    }
    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles textEditStyle;
        readonly EditorButtonCollection buttons = new EditorButtonCollection();
        /// <summary>
        /// Buttons are stored but never drawn in this stub, unlike DevExpress, where each one
        /// becomes a clickable button in the editor.
        /// </summary>
        public EditorButtonCollection Buttons { get { return buttons; } }
        public TextEditStyles TextEditStyle { get { return textEditStyle; } set { textEditStyle = value; Changed(); } }
    }
    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        AppearanceObject appearanceDropDown;
        public AppearanceObject AppearanceDropDown { get { return appearanceDropDown ?? (appearanceDropDown = new AppearanceObject()); } }
        public bool PopupSizeable { get; set; } = true;
    }
    public class RepositoryItemTimeEdit : RepositoryItemButtonEdit { }
    public class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        readonly RepositoryItemTimeEdit calendarTimeProperties = new RepositoryItemTimeEdit();
        public RepositoryItemTimeEdit CalendarTimeProperties { get { return calendarTimeProperties; } }
    }
    public class RepositoryItemFontEdit : RepositoryItemPopupBase { }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string caption = "Check";
        public string Caption { get { return caption; } set { caption = value; Changed(); } }
        /// <summary>
        /// Both alignments are only stored in this stub; DevExpress uses them to place the caption
        /// and the check glyph.
        /// </summary>
        public HorzAlignment ContentAlignment { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        readonly ComboBoxItemCollection items = new ComboBoxItemCollection();
        public RepositoryItemComboBox() { items.Changed = Changed; }
        public int DropDownRows { get; set; } = 7;
        public bool ItemAutoHeight { get; set; }
        public ComboBoxItemCollection Items { get { return items; } }
    }

    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        internal readonly BoundList Data = new BoundList();
        public RepositoryItemLookUpEditBase() { Data.Changed = Changed; }
        // A data reader is read at once into a table: the program closes its connection right after.
        public object DataSource { get { return Data.Source; } set { Data.Source = value; } }
        public string DisplayMember { get { return Data.DisplayMember; } set { Data.DisplayMember = value; } }
        public string ValueMember { get { return Data.ValueMember; } set { Data.ValueMember = value; } }
        public string NullText { get; set; } = "";
        public object GetKeyValueByDisplayText(string displayText)
        {
            var row = Data.Rows().FirstOrDefault(r => Data.DisplayText(r) == displayText);
            return row == null ? null : Data.Value(row);
        }
    }
    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
    {
        AppearanceObject appearanceDropDownHeader;
        readonly LookUpColumnInfoCollection columns = new LookUpColumnInfoCollection();
        public AppearanceObject AppearanceDropDownHeader { get { return appearanceDropDownHeader ?? (appearanceDropDownHeader = new AppearanceObject()); } }
        /// <summary>
        /// Columns are filled by PopulateColumns, but the editor in this stub lists only each row's
        /// display text. In DevExpress the drop-down shows one column for each visible entry.
        /// </summary>
        public LookUpColumnInfoCollection Columns { get { return columns; } }
        public bool ShowFooter { get; set; } = true;
        public bool ShowHeader { get; set; } = true;
        // One column per field of the bound data.
        public void PopulateColumns()
        {
            columns.Clear();
            foreach (var f in Data.FieldNames())
                columns.Add(new LookUpColumnInfo(f, f, 20, FormatType.None, "", true, HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DefaultBoolean.Default));
        }
    }

    // Check items of a CheckedComboBoxEdit. Bound to a DataSource, Items holds one item per data row
    // (Value = ValueMember, shown as DisplayMember); the editor's EditValue decides which are checked.
    public class RepositoryItemCheckedComboBoxEdit : RepositoryItemPopupBase
    {
        internal readonly BoundList Data = new BoundList();
        readonly CheckedListBoxItemCollection items = new CheckedListBoxItemCollection();
        IList builtFrom;
        int builtCount = -1;
        internal bool Dirty = true;
        public RepositoryItemCheckedComboBoxEdit()
        {
            Data.Changed = () => { Dirty = true; Changed(); };
            items.CheckChanged = () => (OwnerEdit as CheckedComboBoxEdit)?.OnItemsChecked();
        }
        public object DataSource { get { return Data.Source; } set { Data.Source = value; } }
        public string DisplayMember { get { return Data.DisplayMember; } set { Data.DisplayMember = value; } }
        public string ValueMember { get { return Data.ValueMember; } set { Data.ValueMember = value; } }
        public CheckedListBoxItemCollection Items { get { SyncItems(); return items; } }
        internal CheckedListBoxItemCollection RawItems { get { return items; } }

        // Rebuilds the items from the bound rows when these have changed.
        internal void SyncItems()
        {
            if (Data.Source == null) return;
            var list = Data.List();
            if (!Dirty && list == builtFrom && (list == null ? 0 : list.Count) == builtCount) return;
            Dirty = false; builtFrom = list; builtCount = list == null ? 0 : list.Count;
            items.Lock++;
            try
            {
                items.Clear();
                foreach (var r in Data.Rows())
                    items.Add(new CheckedListBoxItem { Value = Data.Value(r), Description = Data.DisplayText(r) });
            }
            finally { items.Lock--; }
            (OwnerEdit as CheckedComboBoxEdit)?.ApplyEditValueToItems();
        }
    }

    // The rows of a lookup's DataSource (DataTable, DataView, BindingSource, DataSet, data reader or
    // any list), read through DisplayMember and ValueMember.
    internal class BoundList
    {
        object source;
        IBindingList watched;
        string displayMember = "", valueMember = "";
        internal Action Changed;

        internal object Source
        {
            get { return source; }
            set
            {
                if (value is IDataReader reader) { var t = new DataTable(); t.Load(reader); value = t; }
                source = value;
                Watch(Resolve(value) as IBindingList);
                Changed?.Invoke();
            }
        }
        internal string DisplayMember { get { return displayMember; } set { displayMember = value ?? ""; Changed?.Invoke(); } }
        internal string ValueMember { get { return valueMember; } set { valueMember = value ?? ""; Changed?.Invoke(); } }

        void Watch(IBindingList list)
        {
            if (watched == list) return;
            if (watched != null) watched.ListChanged -= OnListChanged;
            watched = list;
            if (watched != null) watched.ListChanged += OnListChanged;
        }
        void OnListChanged(object sender, ListChangedEventArgs e) { Changed?.Invoke(); }

        static IList Resolve(object ds)
        {
            if (ds == null || ds is string) return null;
            if (ds is IList l) return l;
            if (ds is DataSet set) return set.Tables.Count > 0 ? set.Tables[0].DefaultView : null;
            if (ds is IListSource src) return src.GetList();
            if (ds is IEnumerable e) return e.Cast<object>().ToList();
            return null;
        }
        internal IList List()
        {
            var l = Resolve(source);
            // A BindingSource may get its own DataSource after the lookup was bound to it.
            if (l is IBindingList b && b != watched) Watch(b);
            return l;
        }
        internal System.Collections.Generic.IEnumerable<object> Rows()
        {
            var l = List();
            if (l == null) yield break;
            for (int i = 0; i < l.Count; i++) yield return l[i];
        }
        internal System.Collections.Generic.IEnumerable<string> FieldNames()
        {
            var l = List();
            if (l is ITypedList tl) return tl.GetItemProperties(null).Cast<PropertyDescriptor>().Select(p => p.Name).ToList();
            var first = l == null ? null : l.Cast<object>().FirstOrDefault();
            return first == null ? Enumerable.Empty<string>() : TypeDescriptor.GetProperties(first).Cast<PropertyDescriptor>().Select(p => p.Name).ToList();
        }

        internal static object Field(object row, string field)
        {
            if (row == null || string.IsNullOrEmpty(field)) return row;
            if (row is DataRowView v) row = v.Row;
            if (row is DataRow r)
            {
                if (r.RowState == DataRowState.Deleted || r.RowState == DataRowState.Detached || !r.Table.Columns.Contains(field)) return null;
                return r[field];
            }
            if (row is IDataRecord rec) { int i = rec.GetOrdinal(field); return rec.GetValue(i); }
            var p = TypeDescriptor.GetProperties(row).Find(field, true);
            return p == null ? null : p.GetValue(row);
        }
        internal object Value(object row) { return Field(row, valueMember); }
        internal string DisplayText(object row)
        {
            var v = Field(row, displayMember.Length > 0 ? displayMember : valueMember);
            return v == null || v is DBNull ? "" : Convert.ToString(v);
        }
        internal object FindRow(object value)
        {
            if (value == null || value is DBNull) return null;
            return Rows().FirstOrDefault(r => SameValue(Value(r), value));
        }

        // Key values from the database and from the program's code may differ in type (Int32 against
        // Int64 or String), so numbers compare by value and everything else by text.
        internal static bool SameValue(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            if (a == null || b == null) return a == null && b == null;
            if (a.Equals(b)) return true;
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a) == Convert.ToDecimal(b);
            return string.Equals(Convert.ToString(a), Convert.ToString(b));
        }
        static bool IsNumber(object o)
        {
            switch (Type.GetTypeCode(o.GetType()))
            {
                case TypeCode.Byte: case TypeCode.SByte: case TypeCode.Int16: case TypeCode.UInt16: case TypeCode.Int32:
                case TypeCode.UInt32: case TypeCode.Int64: case TypeCode.UInt64: case TypeCode.Decimal: case TypeCode.Double:
                case TypeCode.Single: return true;
                default: return false;
            }
        }
    }
}
