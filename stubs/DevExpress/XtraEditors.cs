// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraEditors,
// the editors on the nearest Windows Forms controls. An editor (BaseEdit) is a control that hosts one
// Windows Forms control (text box, combo box, check box) filling it; EditValue, Text and what the user
// types there stay in step. XtraForm and XtraUserControl are in XtraEditors.XtraForm.cs.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// Editors keep their value in BaseEdit and mirror it into one Windows Forms control. SetValue
    /// normalizes the value, shows it and raises EditValueChanged. The inner control's events come
    /// back through SetEditValueFromUser, and syncing keeps the stub's own updates from echoing
    /// back as user input. Changes to Properties reach an editor through OnPropertiesChanged.
    /// </summary>
    public interface IStyleController { }
    public enum ImageLocation { MiddleCenter }

    public class BaseControl : Control
    {
        /// <summary>
        /// This is only stored; this stub applies no styles from it, unlike DevExpress.
        /// </summary>
        public IStyleController StyleController { get; set; }
    }

    public class BaseEdit : BaseControl
    {
        object editValue;
        internal readonly RepositoryItem properties;
        internal Control inner;     // the Windows Forms control the user works with
        internal int syncing;       // > 0 while the stand-in itself updates the inner control

        public BaseEdit()
        {
            properties = CreateProperties();
            properties.OwnerEdit = this;
            TabStop = false;        // tabbing goes straight to the inner control
        }
        internal virtual RepositoryItem CreateProperties() { return new RepositoryItem(); }
        internal void SetInner(Control c)
        {
            inner = c;
            c.Dock = DockStyle.Fill;
            Controls.Add(c);
        }

        public event EventHandler EditValueChanged;
        public event InvalidValueExceptionEventHandler InvalidValue;

        public object EditValue
        {
            get { return editValue; }
            set { SetValue(value); }
        }
        // Stores the value, shows it in the inner control and raises EditValueChanged if it changed.
        internal virtual void SetValue(object value)
        {
            value = NormalizeValue(value);
            bool changed = !Equals(editValue, value);
            editValue = value;
            syncing++;
            try { ShowValue(value); } finally { syncing--; }
            if (changed) OnEditValueChanged();
        }
        // Takes a value the user entered in the inner control.
        internal void SetEditValueFromUser(object value)
        {
            value = NormalizeValue(value);
            if (Equals(editValue, value)) return;
            editValue = value;
            OnEditValueChanged();
        }
        internal virtual object NormalizeValue(object value) { return value; }
        internal virtual void ShowValue(object value) { }
        internal virtual void OnPropertiesChanged() { }
        internal virtual void OnEditValueChanged() { EditValueChanged?.Invoke(this, EventArgs.Empty); }

        public override string Text
        {
            get { return inner == null ? base.Text : inner.Text; }
            set { if (inner == null) base.Text = value; else inner.Text = value ?? ""; }
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            if (inner != null && inner.CanFocus) inner.Focus();
        }

        // A Validating handler that cancels makes the editor raise InvalidValue; with DisplayError the
        // error text is shown in a message box.
        protected override void OnValidating(CancelEventArgs e)
        {
            base.OnValidating(e);
            if (!e.Cancel) return;
            var a = new InvalidValueExceptionEventArgs();
            InvalidValue?.Invoke(this, a);
            if (a.ExceptionMode == ExceptionMode.DisplayError)
                MessageBox.Show(FindForm(), a.ErrorText, a.WindowCaption, MessageBoxButtons.OK, MessageBoxIcon.Error);
        }
    }

    public class TextEdit : BaseEdit
    {
        public TextEdit()
        {
            var c = CreateInner();
            SetInner(c);
            c.TextChanged += (s, e) => { if (syncing == 0) OnInnerTextChanged(); base.OnTextChanged(EventArgs.Empty); };
            Size = new Size(100, 20);
            OnPropertiesChanged();
        }
        internal override RepositoryItem CreateProperties() { return new RepositoryItemTextEdit(); }
        internal virtual Control CreateInner() { return new TextBox(); }
        public RepositoryItemTextEdit Properties { get { return (RepositoryItemTextEdit)properties; } }

        internal virtual void OnInnerTextChanged() { SetEditValueFromUser(inner.Text); }
        internal override void ShowValue(object value) { inner.Text = FormatValue(value); }
        internal virtual string FormatValue(object value) { return value == null || value is DBNull ? "" : Convert.ToString(value); }
        internal override void OnPropertiesChanged()
        {
            if (inner is TextBox tb) tb.PasswordChar = Properties.PasswordChar;
        }

        // The selected part of the text; setting it replaces the selection.
        public string SelectedText
        {
            get
            {
                GetSelection(out int start, out int length);
                var t = Text ?? "";
                start = Math.Min(start, t.Length);
                return t.Substring(start, Math.Min(length, t.Length - start));
            }
            set
            {
                GetSelection(out int start, out int length);
                var t = Text ?? "";
                start = Math.Min(start, t.Length);
                length = Math.Min(length, t.Length - start);
                Text = t.Remove(start, length).Insert(start, value ?? "");
            }
        }
        internal virtual void GetSelection(out int start, out int length)
        {
            var tb = inner as TextBoxBase;
            start = tb == null ? 0 : tb.SelectionStart;
            length = tb == null ? 0 : tb.SelectionLength;
        }
    }

    public class MemoEdit : TextEdit
    {
        internal override RepositoryItem CreateProperties() { return new RepositoryItemMemoEdit(); }
        internal override Control CreateInner() { return new TextBox { Multiline = true, AcceptsReturn = true, ScrollBars = ScrollBars.Vertical, WordWrap = true }; }
        public new RepositoryItemMemoEdit Properties { get { return (RepositoryItemMemoEdit)properties; } }
    }

    public class ButtonEdit : TextEdit
    {
        internal override RepositoryItem CreateProperties() { return new RepositoryItemButtonEdit(); }
        public new RepositoryItemButtonEdit Properties { get { return (RepositoryItemButtonEdit)properties; } }
        /// <summary>
        /// DisableTextEditor and HideTextEditor both only make the text box read-only in this stub.
        /// DevExpress hides the text box for HideTextEditor.
        /// </summary>
        internal bool TextEditorEnabled { get { return Properties.TextEditStyle == TextEditStyles.Standard; } }
        internal override void OnPropertiesChanged()
        {
            base.OnPropertiesChanged();
            if (inner is TextBox tb) tb.ReadOnly = !TextEditorEnabled;
        }
    }

    // DateEdit: a text box holding a date; EditValue is a DateTime or Nothing.
    public class DateEdit : ButtonEdit
    {
        /// <summary>
        /// No calendar drops down in this stub, unlike DevExpress, so the date can only be typed.
        /// Typed text that does not parse leaves EditValue unchanged.
        /// </summary>
        internal override RepositoryItem CreateProperties() { return new RepositoryItemDateEdit(); }
        public new RepositoryItemDateEdit Properties { get { return (RepositoryItemDateEdit)properties; } }
        public DateTime DateTime
        {
            get { return EditValue is DateTime d ? d : DateTime.MinValue; }
            set { EditValue = value; }
        }
        internal override object NormalizeValue(object value)
        {
            if (value == null || value is DBNull) return null;
            if (value is DateTime) return value;
            var s = Convert.ToString(value).Trim();
            if (s.Length == 0) return null;
            return DateTime.TryParse(s, out DateTime d) ? d : (object)s;
        }
        internal override string FormatValue(object value) { return value is DateTime d ? d.ToShortDateString() : base.FormatValue(value); }
        internal override void OnInnerTextChanged()
        {
            var t = inner.Text.Trim();
            if (t.Length == 0) SetEditValueFromUser(null);
            else if (DateTime.TryParse(t, out DateTime d)) SetEditValueFromUser(d);
        }
    }

    // ComboBoxEdit: a combo box over Properties.Items. EditValue is the chosen item or the text shown;
    // with a disabled text editor the user can only pick items, but the code may still show any value.
    public class ComboBoxEdit : ButtonEdit
    {
        int lastIndex = -1;
        internal override RepositoryItem CreateProperties() { return new RepositoryItemComboBox(); }
        internal override Control CreateInner()
        {
            var c = new ComboBox { DropDownStyle = ComboBoxStyle.DropDown };
            c.SelectedIndexChanged += (s, e) => { if (syncing == 0 && c.SelectedIndex >= 0) SetEditValueFromUser(Properties.Items[c.SelectedIndex]); };
            c.KeyPress += (s, e) => { if (!TextEditorEnabled) e.Handled = true; };
            c.KeyDown += (s, e) => { if (!TextEditorEnabled && e.KeyCode == Keys.Delete) e.SuppressKeyPress = e.Handled = true; };
            return c;
        }
        ComboBox Combo { get { return (ComboBox)inner; } }
        public new RepositoryItemComboBox Properties { get { return (RepositoryItemComboBox)properties; } }

        public int SelectedIndex
        {
            get { return IndexOf(EditValue); }
            set { EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value] : null; }
        }
        public object SelectedItem
        {
            get { int i = SelectedIndex; return i < 0 ? null : Properties.Items[i]; }
            set { SelectedIndex = IndexOf(value); }
        }
        public event EventHandler SelectedIndexChanged;

        int IndexOf(object value)
        {
            if (value == null) return -1;
            var items = Properties.Items;
            int i = items.IndexOf(value);
            if (i >= 0) return i;
            var s = Convert.ToString(value);
            for (i = 0; i < items.Count; i++) if (Convert.ToString(items[i]) == s) return i;
            return -1;
        }
        internal override void OnInnerTextChanged()
        {
            var t = Combo.Text;
            int i = IndexOf(t);
            SetEditValueFromUser(i >= 0 ? Properties.Items[i] : t);
        }
        internal override void ShowValue(object value)
        {
            int i = IndexOf(value);
            if (Combo.SelectedIndex != i) Combo.SelectedIndex = i;
            Combo.Text = FormatValue(value);
        }
        internal override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            int i = SelectedIndex;
            if (i != lastIndex) { lastIndex = i; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }
        internal override void OnPropertiesChanged()
        {
            syncing++;
            try
            {
                var items = Properties.Items;
                if (!Combo.Items.Cast<object>().SequenceEqual(items))
                {
                    Combo.Items.Clear();
                    Combo.Items.AddRange(items.ToArray());
                }
                Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows);
                ShowValue(EditValue);
            }
            finally { syncing--; }
            int idx = SelectedIndex;
            if (idx != lastIndex) { lastIndex = idx; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }
        // With a disabled text editor the whole text is the selection, so setting SelectedText picks
        // the item of that name.
        internal override void GetSelection(out int start, out int length)
        {
            if (!TextEditorEnabled) { start = 0; length = Text.Length; return; }
            start = Combo.SelectionStart; length = Combo.SelectionLength;
        }
    }

    public class LookUpEditBase : ButtonEdit
    {
        internal override RepositoryItem CreateProperties() { return new RepositoryItemLookUpEditBase(); }
        public new RepositoryItemLookUpEditBase Properties { get { return (RepositoryItemLookUpEditBase)properties; } }
    }

    // LookUpEdit: a drop-down list of the rows of Properties.DataSource, showing DisplayMember.
    // EditValue is the ValueMember of the chosen row.
    public class LookUpEdit : LookUpEditBase
    {
        object[] shown = new object[0];   // rows in the drop-down list
        internal override RepositoryItem CreateProperties() { return new RepositoryItemLookUpEdit(); }
        internal override Control CreateInner()
        {
            // The list shows only each row's display text, while DevExpress's drop-down shows the
            // Columns as a grid with a header and a footer. A null EditValue leaves the box empty
            // here instead of showing NullText, although Text still returns NullText.
            var c = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
            c.SelectedIndexChanged += (s, e) =>
            {
                if (syncing == 0 && c.SelectedIndex >= 0 && c.SelectedIndex < shown.Length) SetEditValueFromUser(Data.Value(shown[c.SelectedIndex]));
            };
            return c;
        }
        ComboBox Combo { get { return (ComboBox)inner; } }
        BoundList Data { get { return Properties.Data; } }
        public new RepositoryItemLookUpEdit Properties { get { return (RepositoryItemLookUpEdit)properties; } }

        // The row whose ValueMember equals EditValue, or Nothing.
        public object GetSelectedDataRow() { return Data.FindRow(EditValue); }
        public object GetColumnValue(string fieldName)
        {
            var row = GetSelectedDataRow();
            return row == null ? null : BoundList.Field(row, fieldName);
        }
        public override string Text
        {
            get
            {
                if (properties == null) return base.Text;
                var row = GetSelectedDataRow(); return row == null ? (EditValue == null ? Properties.NullText ?? "" : "") : Data.DisplayText(row);
            }
            set { EditValue = Properties.GetKeyValueByDisplayText(value); }
        }
        internal override void OnInnerTextChanged() { }
        internal override void ShowValue(object value)
        {
            var row = Data.FindRow(value);
            int i = row == null ? -1 : Array.IndexOf(shown, row);
            if (Combo.SelectedIndex != i) Combo.SelectedIndex = i;
        }
        internal override void OnPropertiesChanged()
        {
            syncing++;
            try
            {
                shown = Data.Rows().ToArray();
                Combo.BeginUpdate();
                Combo.Items.Clear();
                Combo.Items.AddRange(shown.Select(r => (object)Data.DisplayText(r)).ToArray());
                Combo.EndUpdate();
                ShowValue(EditValue);
            }
            finally { syncing--; }
        }
    }

    // CheckedComboBoxEdit: shows the checked items' texts; its button opens a checked list of
    // Properties.Items. EditValue is the checked items' values joined by ", ".
    public class CheckedComboBoxEdit : ButtonEdit
    {
        public CheckedComboBoxEdit()
        {
            var button = new Button { Text = "v", Dock = DockStyle.Right, Width = 22, TabStop = false, FlatStyle = FlatStyle.Flat };
            button.Click += (s, e) => ShowPopup();
            Controls.Add(button);
            inner.Click += (s, e) => ShowPopup();
            ((TextBox)inner).ReadOnly = true;
            EditValue = "";
        }
        internal override RepositoryItem CreateProperties() { return new RepositoryItemCheckedComboBoxEdit(); }
        public new RepositoryItemCheckedComboBoxEdit Properties { get { return (RepositoryItemCheckedComboBoxEdit)properties; } }

        // Checks the items whose values are listed in the text (separated by commas).
        public void SetEditValue(object value) { EditValue = value; }

        internal static string[] Tokens(object value)
        {
            var s = value == null || value is DBNull ? "" : Convert.ToString(value);
            return s.Split(',').Select(t => t.Trim()).Where(t => t.Length > 0).ToArray();
        }
        internal override object NormalizeValue(object value) { return string.Join(", ", Tokens(value)); }
        internal override void SetValue(object value)
        {
            base.SetValue(value);
            ApplyEditValueToItems();
        }
        internal void ApplyEditValueToItems()
        {
            Properties.SyncItems();
            var tokens = Tokens(EditValue);
            var items = Properties.RawItems;
            items.Lock++;
            try { foreach (var i in items) i.CheckState = tokens.Contains(Convert.ToString(i.Value)) ? CheckState.Checked : CheckState.Unchecked; }
            finally { items.Lock--; }
            ShowText();
        }
        internal void OnItemsChecked()
        {
            SetEditValueFromUser(string.Join(", ", Properties.RawItems.Where(i => i.CheckState == CheckState.Checked).Select(i => Convert.ToString(i.Value))));
            ShowText();
        }
        void ShowText()
        {
            syncing++;
            try { inner.Text = string.Join(", ", Properties.RawItems.Where(i => i.CheckState == CheckState.Checked).Select(i => i.ToString())); }
            finally { syncing--; }
        }
        internal override void ShowValue(object value) { }
        internal override void OnInnerTextChanged() { }
        internal override void OnPropertiesChanged()
        {
            base.OnPropertiesChanged();
            ((TextBox)inner).ReadOnly = true;
            Properties.SyncItems();
            ShowText();
        }
        // Setting the text checks the items shown under those names.
        public override string Text
        {
            get { if (inner == null) return base.Text; Properties.SyncItems(); return inner.Text; }
            set
            {
                var names = Tokens(value);
                EditValue = string.Join(", ", Properties.Items.Where(i => names.Contains(i.ToString())).Select(i => Convert.ToString(i.Value)));
            }
        }

        void ShowPopup()
        {
            if (!Enabled) return;
            var items = Properties.Items;
            var list = new CheckedListBox { CheckOnClick = true, BorderStyle = BorderStyle.None, Font = Font, IntegralHeight = false };
            foreach (var i in items) list.Items.Add(i, i.CheckState);
            list.Width = Math.Max(Width, 120);
            list.Height = Math.Min(300, Math.Max(1, items.Count) * (list.ItemHeight + 2) + 4);
            // Each click changes EditValue at once in this stub. DevExpress's popup has OK and
            // Cancel buttons by default and applies the checks only on OK.
            list.ItemCheck += (s, e) => items[e.Index].CheckState = e.NewValue;
            var host = new ToolStripControlHost(list) { Margin = Padding.Empty, Padding = Padding.Empty, AutoSize = false, Size = list.Size };
            var drop = new ToolStripDropDown { Padding = Padding.Empty };
            drop.Items.Add(host);
            drop.Closed += (s, e) => drop.Dispose();
            drop.Show(this, new Point(0, Height));
            list.Focus();
        }
    }

    // CheckEdit: a check box whose caption is Properties.Caption. EditValue is True or False; set from
    // a database value (1/0, "True", DBNull) it is converted.
    public class CheckEdit : BaseEdit
    {
        public CheckEdit()
        {
            var c = new CheckBox();
            SetInner(c);
            c.CheckedChanged += (s, e) => { if (syncing == 0) SetEditValueFromUser(c.Checked); };
            Size = new Size(75, 19);
            EditValue = false;
            OnPropertiesChanged();
        }
        internal override RepositoryItem CreateProperties() { return new RepositoryItemCheckEdit(); }
        public RepositoryItemCheckEdit Properties { get { return (RepositoryItemCheckEdit)properties; } }
        public bool Checked { get { return ((CheckBox)inner).Checked; } set { EditValue = value; } }
        internal override object NormalizeValue(object value)
        {
            if (value == null || value is DBNull) return false;
            if (value is bool) return value;
            if (value is string s)
            {
                s = s.Trim();
                if (bool.TryParse(s, out bool b)) return b;
                return decimal.TryParse(s, System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture, out decimal n) && n != 0;
            }
            try { return Convert.ToDecimal(value) != 0; } catch { return false; }
        }
        internal override void ShowValue(object value) { ((CheckBox)inner).Checked = (bool)value; }
        internal override void OnPropertiesChanged() { inner.Text = Properties.Caption; }
    }

    public class LabelControl : Label { }

    public class PanelControl : Panel, ISupportInitialize
    {
        BorderStyles borderStyle;
        AppearanceObject appearance;
        /// <summary>
        /// This is only stored; the panel takes no colours or font from it in this stub, unlike
        /// DevExpress.
        /// </summary>
        public AppearanceObject Appearance { get { return appearance ?? (appearance = new AppearanceObject()); } }
        public new BorderStyles BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = System.Windows.Forms.BorderStyle.None; } }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class SimpleButton : Button
    {
        AppearanceObject appearance;
        SimpleButtonImageOptions imageOptions;
        public AppearanceObject Appearance { get { return appearance ?? (appearance = new AppearanceObject()); } }
        /// <summary>
        /// The image and its location are only stored and never drawn on the button in this stub,
        /// unlike DevExpress.
        /// </summary>
        public SimpleButtonImageOptions ImageOptions { get { return imageOptions ?? (imageOptions = new SimpleButtonImageOptions()); } }
        public IStyleController StyleController { get; set; }
        // Colours and font set through Appearance (the program sets them in Load) show once the button does.
        protected override void OnVisibleChanged(EventArgs e)
        {
            // Appearance is copied only when the button becomes visible, so changes made while it
            // is already shown appear only after it is hidden and shown again. DevExpress repaints
            // from it at once.
            if (appearance != null && Visible)
            {
                if (!appearance.BackColor.IsEmpty) BackColor = appearance.BackColor;
                if (!appearance.ForeColor.IsEmpty) ForeColor = appearance.ForeColor;
                if (appearance.Font != null) Font = appearance.Font;
            }
            base.OnVisibleChanged(e);
        }
    }
    public class SimpleButtonImageOptions
    {
        public Image Image { get; set; }
        public ImageLocation Location { get; set; }
    }

    public class BaseListBoxControl : ListBox, ISupportInitialize
    {
        SortOrder sortOrder;
        public IStyleController StyleController { get; set; }
        // Ascending keeps the items sorted, also those added later; Descending is not used by the program.
        public SortOrder SortOrder { get { return sortOrder; } set { sortOrder = value; Sorted = value != SortOrder.None; } }
        public string GetItemText(int index) { return index >= 0 && index < Items.Count ? GetItemText(Items[index]) : ""; }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
    public class ListBoxControl : BaseListBoxControl { }

    // SplitContainerControl: a SplitContainer whose Panel1 and Panel2 fill its two halves.
    public class SplitContainerControl : SplitContainer
    {
        readonly SplitGroupPanel panel1 = new SplitGroupPanel(), panel2 = new SplitGroupPanel();
        public SplitContainerControl()
        {
            base.Panel1.Controls.Add(panel1);
            base.Panel2.Controls.Add(panel2);
            base.SplitterMoved += (s, e) => SplitterMoved?.Invoke(this, EventArgs.Empty);
        }
        public new SplitGroupPanel Panel1 { get { return panel1; } }
        public new SplitGroupPanel Panel2 { get { return panel2; } }
        public int SplitterPosition { get { return SplitterDistance; } set { SplitterDistance = value; } }
        public new event EventHandler SplitterMoved;
    }
    public class SplitGroupPanel : Panel
    {
        public SplitGroupPanel() { Dock = DockStyle.Fill; }
    }

    public class ControlNavigator
    {
        public Padding Margin { get; set; }
    }

    public class FormIconOptions
    {
        public Image Image { get; set; }
        public Image LargeImage { get; set; }
        public DevExpress.Utils.Svg.SvgImage SvgImage { get; set; }
    }

    public class XtraSaveFileDialog : Component
    {
        readonly SaveFileDialog dialog = new SaveFileDialog();
        public XtraSaveFileDialog() { }
        public XtraSaveFileDialog(IContainer container) { container?.Add(this); }
        public string FileName { get { return dialog.FileName; } set { dialog.FileName = value; } }
        protected override void Dispose(bool disposing) { if (disposing) dialog.Dispose(); base.Dispose(disposing); }
    }
}
