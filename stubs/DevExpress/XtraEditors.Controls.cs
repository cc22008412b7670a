// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraEditors.Controls,
// only the types and members that the program uses.
namespace DevExpress.XtraEditors.Controls
{
    public delegate void InvalidValueExceptionEventHandler(object sender, global::DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs e);
    public enum BorderStyles { NoBorder }
    public enum ButtonPredefines { Combo }
    public class CheckedListBoxItem
    {
        public System.Windows.Forms.CheckState CheckState { get; set; }
        public object Value { get; set; }
    }
    public class CheckedListBoxItemCollection
    {
    }
    public class ComboBoxItemCollection : System.Collections.Generic.List<object>
    {
        public object Add(string p0) { return default(object); }
        public object AddRange(object[] p0) { return default(object); }
    }
    public class EditorButton
    {
        public EditorButton(global::DevExpress.XtraEditors.Controls.ButtonPredefines p0) { }
        public EditorButton() { }
    }
    public class EditorButtonCollection : System.Collections.Generic.List<global::DevExpress.XtraEditors.Controls.EditorButton>
    {
        public object AddRange(global::DevExpress.XtraEditors.Controls.EditorButton[] p0) { return default(object); }
    }
    public enum ExceptionMode { DisplayError }
    public class InvalidValueExceptionEventArgs : System.EventArgs
    {
        public string ErrorText { get; set; }
        public global::DevExpress.XtraEditors.Controls.ExceptionMode ExceptionMode { get; set; }
        public string WindowCaption { get; set; }
    }
    public class ListBoxItemCollection
    {
        public object Add(object p0) { return default(object); }
        public object Add(string p0) { return default(object); }
        public object Clear() { return default(object); }
        public object Remove(object p0) { return default(object); }
        public object this[int p0] { get { return default(object); } }
    }
    public class LookUpColumnInfo
    {
        public LookUpColumnInfo(string p0, string p1, int p2, global::DevExpress.Utils.FormatType p3, string p4, bool p5, global::DevExpress.Utils.HorzAlignment p6, global::DevExpress.Data.ColumnSortOrder p7, global::DevExpress.Utils.DefaultBoolean p8) { }
        public LookUpColumnInfo() { }
        public bool Visible { get; set; }
    }
    public class LookUpColumnInfoCollection : System.Collections.Generic.List<global::DevExpress.XtraEditors.Controls.LookUpColumnInfo>
    {
        public object AddRange(global::DevExpress.XtraEditors.Controls.LookUpColumnInfo[] p0) { return default(object); }
    }
    public enum TextEditStyles { DisableTextEditor, HideTextEditor, Standard }
}
