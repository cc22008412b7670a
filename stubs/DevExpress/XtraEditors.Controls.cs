// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors.Controls,
// the item collections and event arguments of the editors.
using System;
using System.Collections.ObjectModel;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.Controls
{
    /// <summary>
    /// Item collections and event arguments for the editors; the collections report changes to
    /// their owners only through internal callbacks, which stay silent while Lock is above zero.
    /// </summary>
    public delegate void InvalidValueExceptionEventHandler(object sender, InvalidValueExceptionEventArgs e);
    public enum BorderStyles { NoBorder }
    public enum ButtonPredefines { Combo }
    public enum ExceptionMode { DisplayError }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }

    // Raised by an editor after its Validating handler cancelled; DisplayError shows ErrorText in a
    // message box titled WindowCaption.
    public class InvalidValueExceptionEventArgs : EventArgs
    {
        public string ErrorText { get; set; } = "Invalid Value";
        public ExceptionMode ExceptionMode { get; set; } = ExceptionMode.DisplayError;
        public string WindowCaption { get; set; } = "Error";
    }

    public class CheckedListBoxItem
    {
        CheckState checkState;
        internal CheckedListBoxItemCollection Owner;
        internal string Description;
        public object Value { get; set; }
        public CheckState CheckState
        {
            get { return checkState; }
            set { if (checkState == value) return; checkState = value; Owner?.OnCheckChanged(); }
        }
        public override string ToString() { return Description ?? Convert.ToString(Value); }
    }

    public class CheckedListBoxItemCollection : Collection<CheckedListBoxItem>
    {
        internal Action CheckChanged;
        internal int Lock;
        internal void OnCheckChanged() { if (Lock == 0) CheckChanged?.Invoke(); }
        protected override void InsertItem(int index, CheckedListBoxItem item) { item.Owner = this; base.InsertItem(index, item); }
        protected override void SetItem(int index, CheckedListBoxItem item) { item.Owner = this; base.SetItem(index, item); }
    }

    // Items of a ComboBoxEdit; the editor shows them in its drop-down list.
    public class ComboBoxItemCollection : Collection<object>
    {
        internal Action Changed;
        internal int Lock;
        public new int Add(object item) { base.Add(item); return Count - 1; }
        public void AddRange(object[] items) { Lock++; try { foreach (var i in items) base.Add(i); } finally { Lock--; } Notify(); }
        void Notify() { if (Lock == 0) Changed?.Invoke(); }
        protected override void InsertItem(int index, object item) { base.InsertItem(index, item); Notify(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Notify(); }
        protected override void SetItem(int index, object item) { base.SetItem(index, item); Notify(); }
        protected override void ClearItems() { base.ClearItems(); Notify(); }
    }

    public class EditorButton
    {
        public EditorButton() { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        internal ButtonPredefines Kind;
    }
    public class EditorButtonCollection : System.Collections.Generic.List<EditorButton> { }

    public class LookUpColumnInfo
    {
        internal string FieldName, Caption;
        public LookUpColumnInfo() { }
        /// <summary>
        /// Width, format type and string, alignment, sort order and AllowSort are dropped in this
        /// stub, unlike DevExpress, whose column keeps each of them.
        /// </summary>
        public LookUpColumnInfo(string fieldName, string caption, int width, DevExpress.Utils.FormatType formatType, string formatString,
            bool visible, DevExpress.Utils.HorzAlignment alignment, DevExpress.Data.ColumnSortOrder sortOrder, DevExpress.Utils.DefaultBoolean allowSort)
        {
            FieldName = fieldName; Caption = caption; Visible = visible;
        }
        public bool Visible { get; set; } = true;
    }
    public class LookUpColumnInfoCollection : System.Collections.Generic.List<LookUpColumnInfo>
    {
        public LookUpColumnInfo this[string fieldName] { get { return Find(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)); } }
    }
}
