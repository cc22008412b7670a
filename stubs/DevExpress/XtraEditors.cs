// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraEditors,
// only the types and members that the program uses.
namespace DevExpress.XtraEditors
{
    public class BaseControl : System.Windows.Forms.Control
    {
        public global::DevExpress.XtraEditors.IStyleController StyleController { get; set; }
    }
    public class BaseEdit : global::DevExpress.XtraEditors.BaseControl
    {
        public object EditValue { get; set; }
        public event System.EventHandler EditValueChanged;
        public event global::DevExpress.XtraEditors.Controls.InvalidValueExceptionEventHandler InvalidValue;
    }
    public class BaseListBoxControl
    {
        public object DataSource { get; set; }
        public string DisplayMember { get; set; }
        private global::DevExpress.XtraEditors.Controls.ListBoxItemCollection _Items;
        public global::DevExpress.XtraEditors.Controls.ListBoxItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.XtraEditors.Controls.ListBoxItemCollection()); } set { _Items = value; } }
        public int SelectedIndex { get; set; }
        private global::DevExpress.XtraEditors.BaseListBoxControl.SelectedIndexCollection _SelectedIndices;
        public global::DevExpress.XtraEditors.BaseListBoxControl.SelectedIndexCollection SelectedIndices { get { return _SelectedIndices ?? (_SelectedIndices = new global::DevExpress.XtraEditors.BaseListBoxControl.SelectedIndexCollection()); } set { _SelectedIndices = value; } }
        public object SelectedItem { get; set; }
        private global::DevExpress.XtraEditors.BaseListBoxControl.SelectedItemCollection _SelectedItems;
        public global::DevExpress.XtraEditors.BaseListBoxControl.SelectedItemCollection SelectedItems { get { return _SelectedItems ?? (_SelectedItems = new global::DevExpress.XtraEditors.BaseListBoxControl.SelectedItemCollection()); } set { _SelectedItems = value; } }
        public object SelectedValue { get; set; }
        public System.Windows.Forms.SortOrder SortOrder { get; set; }
        public string ValueMember { get; set; }
        public object GetItemText(int p0) { return default(object); }
        public object GetItemText(object p0) { return default(object); }
    public class SelectedIndexCollection
    {
    }
    public class SelectedItemCollection
    {
        public int Count { get; set; }
    }
    }
    public class BaseStyleControl
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
    }
    public class ButtonEdit : global::DevExpress.XtraEditors.TextEdit
    {
    }
    public class CheckEdit : global::DevExpress.XtraEditors.BaseEdit
    {
        public bool Checked { get; set; }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()); } set { _Properties = value; } }
    }
    public class CheckedComboBoxEdit : global::DevExpress.XtraEditors.ButtonEdit
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()); } set { _Properties = value; } }
        public object SetEditValue(string p0) { return default(object); }
    }
    public class ComboBoxEdit : global::DevExpress.XtraEditors.ButtonEdit
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemComboBox _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemComboBox Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemComboBox()); } set { _Properties = value; } }
        public int SelectedIndex { get; set; }
        public object SelectedItem { get; set; }
        public event System.EventHandler SelectedIndexChanged;
    }
    public class ControlNavigator
    {
        public System.Windows.Forms.Padding Margin { get; set; }
    }
    public class DateEdit : global::DevExpress.XtraEditors.ButtonEdit
    {
        public System.DateTime DateTime { get; set; }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemDateEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemDateEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()); } set { _Properties = value; } }
    }
    public class FormIconOptions
    {
        public System.Drawing.Image Image { get; set; }
        public System.Drawing.Image LargeImage { get; set; }
        private global::DevExpress.Utils.Svg.SvgImage _SvgImage;
        public global::DevExpress.Utils.Svg.SvgImage SvgImage { get { return _SvgImage ?? (_SvgImage = new global::DevExpress.Utils.Svg.SvgImage()); } set { _SvgImage = value; } }
    }
    public interface IStyleController { }
    public enum ImageLocation { MiddleCenter }
    public class LabelControl : System.Windows.Forms.Label
    {
    }
    public class ListBoxControl : System.Windows.Forms.Control
    {
    }
    public class LookUpEdit : global::DevExpress.XtraEditors.LookUpEditBase
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()); } set { _Properties = value; } }
        public object GetColumnValue(string p0) { return default(object); }
        public object GetSelectedDataRow() { return default(object); }
    }
    public class LookUpEditBase : global::DevExpress.XtraEditors.ButtonEdit
    {
    }
    public class MemoEdit : global::DevExpress.XtraEditors.TextEdit
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()); } set { _Properties = value; } }
    }
    public class PanelControl : System.Windows.Forms.Panel
    {
        public global::DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
    }
    public class SimpleButton : System.Windows.Forms.Button
    {
        private global::DevExpress.XtraEditors.SimpleButtonImageOptions _ImageOptions;
        public global::DevExpress.XtraEditors.SimpleButtonImageOptions ImageOptions { get { return _ImageOptions ?? (_ImageOptions = new global::DevExpress.XtraEditors.SimpleButtonImageOptions()); } set { _ImageOptions = value; } }
    }
    public class SimpleButtonImageOptions
    {
        public System.Drawing.Image Image { get; set; }
        public global::DevExpress.XtraEditors.ImageLocation Location { get; set; }
    }
    public class SplitContainerControl : System.Windows.Forms.Control
    {
        public event System.EventHandler SplitterMoved;
    }
    public class SplitGroupPanel : System.Windows.Forms.Panel
    {
    }
    public class TextEdit : global::DevExpress.XtraEditors.BaseEdit
    {
        private global::DevExpress.XtraEditors.Repository.RepositoryItemTextEdit _Properties;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemTextEdit Properties { get { return _Properties ?? (_Properties = new global::DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()); } set { _Properties = value; } }
        public string SelectedText { get; set; }
    }
    public class XtraForm : System.Windows.Forms.Form
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        private global::DevExpress.XtraEditors.FormIconOptions _IconOptions;
        public global::DevExpress.XtraEditors.FormIconOptions IconOptions { get { return _IconOptions ?? (_IconOptions = new global::DevExpress.XtraEditors.FormIconOptions()); } set { _IconOptions = value; } }
        private global::DevExpress.LookAndFeel.UserLookAndFeel _LookAndFeel;
        public global::DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get { return _LookAndFeel ?? (_LookAndFeel = new global::DevExpress.LookAndFeel.UserLookAndFeel()); } set { _LookAndFeel = value; } }
        // override: CreateFormBorderPainter Protected Overrides×11 () As DevExpress.Skins.XtraForm.FormPainter×11
    }
    public class XtraSaveFileDialog : System.ComponentModel.Component
    {
        public XtraSaveFileDialog(System.ComponentModel.IContainer p0) { }
        public XtraSaveFileDialog() { }
        public string FileName { get; set; }
    }
    public class XtraUserControl : System.Windows.Forms.UserControl
    {
    }
}
