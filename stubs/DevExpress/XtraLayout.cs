// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraLayout.
// LayoutControl is a Panel that places each item's control in the item's rectangle (the designer's
// item Location/Size, stretched to the panel's size), with the item's caption as a label left of or
// above it. An item with Visibility Never hides its control; a new item Height pushes the items below.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, Custom }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize }
    public enum SimpleLabelAutoSizeMode { None }

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        internal LayoutGroup Parent;
        string text;
        bool textVisible = true;
        int? height;
        LayoutVisibility visibility;
        Utils.Padding padding;
        AppearanceObject appearanceItemCaption;
        Utils.Padding spacing;

        internal virtual LayoutControl OwnerControl { get { return Parent?.OwnerControl; } }
        internal void Changed() { OwnerControl?.PerformLayout(); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        public string Name { get; set; }
        public string CustomizationFormText { get; set; }
        public bool AllowHotTrack { get; set; }
        public AppearanceObject AppearanceItemCaption { get { return appearanceItemCaption ?? (appearanceItemCaption = new AppearanceObject()); } }
        public Point Location { get; set; }
        public Size Size { get; set; }
        /// <summary>
        /// MaxSize, MinSize and SizeConstraintsType are only stored in this stub, and every item
        /// stretches in proportion to the panel, unlike DevExpress, where a Custom constraint keeps
        /// the item's size within these bounds.
        /// </summary>
        public Size MaxSize { get; set; }
        public Size MinSize { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        // The item's height; a new value moves the items below it.
        public int Height { get { return height ?? Size.Height; } set { height = value; Changed(); } }
        // Space around the control inside the item: left, right, top, bottom.
        public Utils.Padding Padding { get { return padding ?? (padding = DefaultPadding); } set { padding = value; Changed(); } }
        internal virtual Utils.Padding DefaultPadding { get { return new Utils.Padding(); } }
        /// <summary>
        /// This stub stores Spacing, but nothing reads it and setting it does not relayout, unlike
        /// DevExpress, which adds this space outside the item's border.
        /// </summary>
        public Utils.Padding Spacing { get { return spacing ?? (spacing = new Utils.Padding()); } set { spacing = value; } }
        public string Text { get { return text; } set { text = value; Changed(); } }
        public bool TextVisible { get { return textVisible; } set { textVisible = value; Changed(); } }
        public TextAlignModeItem TextAlignMode { get; set; }
        /// <summary>
        /// ArrangeItems and ShowCaption treat every value except Top as Left in this stub, whereas
        /// DevExpress also places captions right of or below the control.
        /// </summary>
        public Locations TextLocation { get; set; } = Locations.Left;
        public Size TextSize { get; set; }
        public int TextToControlDistance { get; set; }
        public LayoutVisibility Visibility
        {
            get { return visibility; }
            set { visibility = value; OnVisibilityChanged(); Changed(); }
        }
        internal virtual void OnVisibilityChanged() { }
        internal bool IsVisible { get { return visibility != LayoutVisibility.Never && (Parent == null || Parent.IsVisible); } }
    }

    public class EmptySpaceItem : BaseLayoutItem { }

    public class SimpleLabelItem : BaseLayoutItem
    {
        public SimpleLabelAutoSizeMode AutoSizeMode { get; set; }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        Control control;
        internal override Utils.Padding DefaultPadding { get { return new Utils.Padding(2, 2, 2, 2); } }
        public Control Control { get { return control; } set { control = value; Changed(); } }
        /// <summary>
        /// These three alignments are ignored in this stub: the control fills its rectangle, or is
        /// centred vertically when KeepsHeight holds. DevExpress uses them to position a control
        /// that is smaller than its item.
        /// </summary>
        public HorzAlignment ContentHorzAlignment { get; set; }
        public VertAlignment ContentVertAlignment { get; set; }
        public ContentAlignment ControlAlignment { get; set; }
        internal override void OnVisibilityChanged() { if (control != null) control.Visible = IsVisible; }
    }

    public class LayoutGroup : BaseLayoutItem
    {
        internal LayoutControl Owner;
        AppearanceObject appearanceGroup;
        readonly LayoutGroupItemCollection items;
        OptionsItemText optionsItemText;
        public LayoutGroup() { items = new LayoutGroupItemCollection(this); }
        internal override LayoutControl OwnerControl { get { return Owner ?? base.OwnerControl; } }
        public AppearanceObject AppearanceGroup { get { return appearanceGroup ?? (appearanceGroup = new AppearanceObject()); } }
        public int BestFitWeight { get; set; }
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        /// <summary>
        /// AllItems yields only non-group items, so this stub never draws a group's border, caption
        /// or AppearanceGroup, unlike DevExpress, which draws a captioned group box when
        /// GroupBordersVisible is true.
        /// </summary>
        public bool GroupBordersVisible { get; set; } = true;
        public LayoutGroupItemCollection Items { get { return items; } }
        public OptionsItemText OptionsItemText { get { return optionsItemText ?? (optionsItemText = new OptionsItemText()); } }
        internal override void OnVisibilityChanged() { foreach (var i in items) i.OnVisibilityChanged(); }
        // The items of this group and of the groups in it.
        internal IEnumerable<BaseLayoutItem> AllItems()
        {
            foreach (var i in items)
            {
                if (i is LayoutGroup g) foreach (var j in g.AllItems()) yield return j;
                else yield return i;
            }
        }
    }
    public class LayoutControlGroup : LayoutGroup { }

    public class LayoutGroupItemCollection : Collection<BaseLayoutItem>
    {
        readonly LayoutGroup group;
        internal LayoutGroupItemCollection(LayoutGroup group) { this.group = group; }
        public void AddRange(BaseLayoutItem[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, BaseLayoutItem item) { item.Parent = group; base.InsertItem(index, item); group.Changed(); }
        protected override void RemoveItem(int index) { this[index].Parent = null; base.RemoveItem(index); group.Changed(); }
    }

    public class OptionsCustomizationForm
    {
        public Rectangle? DesignTimeCustomizationFormPositionAndSize { get; set; }
    }
    public class OptionsItemText
    {
        /// <summary>
        /// Nothing reads this in the stub: ArrangeItems uses only each item's own
        /// TextToControlDistance and falls back to 5, whereas DevExpress applies the group's value
        /// to its child items.
        /// </summary>
        public int TextToControlDistance { get; set; }
    }

    public class LayoutControl : Panel, DevExpress.XtraEditors.IStyleController, ISupportInitialize
    {
        LayoutControlGroup root;
        OptionsCustomizationForm optionsCustomizationForm;
        int initLock;
        bool layingOut;
        readonly Dictionary<BaseLayoutItem, Label> captions = new Dictionary<BaseLayoutItem, Label>();
        readonly Dictionary<Control, int> designHeights = new Dictionary<Control, int>();

        public OptionsCustomizationForm OptionsCustomizationForm { get { return optionsCustomizationForm ?? (optionsCustomizationForm = new OptionsCustomizationForm()); } }
        public LayoutControlGroup Root
        {
            get { return root; }
            set { if (root != null) root.Owner = null; root = value; if (root != null) root.Owner = this; PerformLayout(); }
        }
        void ISupportInitialize.BeginInit() { initLock++; }
        void ISupportInitialize.EndInit() { if (initLock > 0) initLock--; PerformLayout(); }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (initLock > 0 || layingOut || root == null) return;
            layingOut = true;
            SuspendLayout();
            try { ArrangeItems(); }
            finally { ResumeLayout(false); layingOut = false; }
        }

        // Editors with one text line (and check boxes, buttons) keep their own height, centred in the item.
        static bool KeepsHeight(Control c)
        {
            return (c is DevExpress.XtraEditors.TextEdit && !(c is DevExpress.XtraEditors.MemoEdit)) || c is DevExpress.XtraEditors.CheckEdit
                || c is Button || c is Label;
        }

        void ArrangeItems()
        {
            var items = root.AllItems().ToList();
            if (items.Count == 0) return;

            // Items grown by a new Height push the items below them down.
            var top = new Dictionary<BaseLayoutItem, int>();
            foreach (var i in items.OrderBy(i => i.Location.Y))
            {
                int shift = 0;
                foreach (var j in items)
                    if (j != i && top.ContainsKey(j) && j.Location.Y + j.Size.Height <= i.Location.Y)
                        shift = Math.Max(shift, top[j] - j.Location.Y + j.Height - j.Size.Height);
                top[i] = i.Location.Y + shift;
            }
            int right = items.Max(i => i.Location.X + i.Size.Width), bottom = items.Max(i => top[i] + i.Height);
            int designBottom = items.Max(i => i.Location.Y + i.Size.Height);
            if (right <= 0 || bottom <= 0) return;

            // The root group's indent around the items, as designed; the rest is stretched to the panel.
            int padX = root.Size.Width > right ? (root.Size.Width - right) / 2 : 0;
            int padY = root.Size.Height > designBottom ? (root.Size.Height - designBottom) / 2 : 0;
            var client = ClientSize;
            double sx = Math.Max(1, client.Width - 2 * padX) / (double)right;
            double sy = Math.Max(1, client.Height - 2 * padY) / (double)bottom;
            Func<int, int> X = x => padX + (int)Math.Round(x * sx);
            Func<int, int> Y = y => padY + (int)Math.Round(y * sy);

            foreach (var item in items)
            {
                var cell = Rectangle.FromLTRB(X(item.Location.X), Y(top[item]), X(item.Location.X + item.Size.Width), Y(top[item] + item.Height));
                var p = item.Padding;
                cell = Rectangle.FromLTRB(cell.Left + p.Left, cell.Top + p.Top, Math.Max(cell.Left + p.Left, cell.Right - p.Right), Math.Max(cell.Top + p.Top, cell.Bottom - p.Bottom));
                bool visible = item.IsVisible;
                var ci = item as LayoutControlItem;
                var c = ci?.Control;

                bool hasCaption = visible && item.TextVisible && !string.IsNullOrEmpty(item.Text) && !(item is EmptySpaceItem)
                                  && (c == null || item.TextSize.Width > 0 || item.TextSize.Height > 0);
                Rectangle captionRect = Rectangle.Empty, controlRect = cell;
                if (hasCaption)
                {
                    var font = item.AppearanceItemCaption.Font ?? Font;
                    var measured = TextRenderer.MeasureText(item.Text, font);
                    int tw = item.TextSize.Width > 0 ? item.TextSize.Width : measured.Width;
                    int th = Math.Max(item.TextSize.Height, measured.Height);
                    int dist = item.TextToControlDistance > 0 ? item.TextToControlDistance : 5;
                    if (c == null) captionRect = cell;
                    else if (item.TextLocation == Locations.Top)
                    {
                        captionRect = new Rectangle(cell.X, cell.Y, cell.Width, th);
                        controlRect = Rectangle.FromLTRB(cell.Left, Math.Min(cell.Bottom, cell.Top + th + dist), cell.Right, cell.Bottom);
                    }
                    else
                    {
                        tw = Math.Min(tw, cell.Width / 2);
                        captionRect = new Rectangle(cell.X, cell.Y, tw, cell.Height);
                        controlRect = Rectangle.FromLTRB(Math.Min(cell.Right, cell.Left + tw + dist), cell.Top, cell.Right, cell.Bottom);
                    }
                }
                ShowCaption(item, hasCaption, captionRect, c);

                if (c == null) continue;
                if (c.Parent != this) Controls.Add(c);
                if (!designHeights.ContainsKey(c)) designHeights[c] = c.Height;
                if (KeepsHeight(c))
                {
                    int h = Math.Min(controlRect.Height, Math.Max(designHeights[c], c.MinimumSize.Height));
                    controlRect = new Rectangle(controlRect.X, controlRect.Y + (controlRect.Height - h) / 2, controlRect.Width, h);
                }
                c.Bounds = controlRect;
                if (!visible) c.Visible = false;
            }
        }

        void ShowCaption(BaseLayoutItem item, bool show, Rectangle r, Control c)
        {
            captions.TryGetValue(item, out Label label);
            if (!show) { if (label != null) label.Visible = false; return; }
            if (label == null)
            {
                label = new Label { AutoSize = false, AutoEllipsis = true, BackColor = Color.Transparent };
                captions[item] = label;
                Controls.Add(label);
            }
            label.Text = item.Text;
            label.Font = item.AppearanceItemCaption.Font ?? Font;
            if (!item.AppearanceItemCaption.ForeColor.IsEmpty) label.ForeColor = item.AppearanceItemCaption.ForeColor;
            bool tall = c != null && item.TextLocation != Locations.Top && r.Height > 2 * label.Font.Height + 8 && !KeepsHeight(c);
            label.TextAlign = item.TextLocation == Locations.Top || tall ? ContentAlignment.TopLeft : ContentAlignment.MiddleLeft;
            label.Bounds = r;
            label.Visible = true;
        }
    }
}
