// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraLayout,
// only the types and members that the program uses.
namespace DevExpress.XtraLayout
{
    public class BaseLayoutItem : System.ComponentModel.Component
    {
        public bool AllowHotTrack { get; set; }
        private global::DevExpress.Utils.AppearanceObject _AppearanceItemCaption;
        public global::DevExpress.Utils.AppearanceObject AppearanceItemCaption { get { return _AppearanceItemCaption ?? (_AppearanceItemCaption = new global::DevExpress.Utils.AppearanceObject()); } set { _AppearanceItemCaption = value; } }
        public string CustomizationFormText { get; set; }
        public int Height { get; set; }
        public System.Drawing.Point Location { get; set; }
        public System.Drawing.Size MaxSize { get; set; }
        public System.Drawing.Size MinSize { get; set; }
        public string Name { get; set; }
        private global::DevExpress.XtraLayout.Utils.Padding _Padding;
        public global::DevExpress.XtraLayout.Utils.Padding Padding { get { return _Padding ?? (_Padding = new global::DevExpress.XtraLayout.Utils.Padding()); } set { _Padding = value; } }
        public System.Drawing.Size Size { get; set; }
        public global::DevExpress.XtraLayout.SizeConstraintsType SizeConstraintsType { get; set; }
        private global::DevExpress.XtraLayout.Utils.Padding _Spacing;
        public global::DevExpress.XtraLayout.Utils.Padding Spacing { get { return _Spacing ?? (_Spacing = new global::DevExpress.XtraLayout.Utils.Padding()); } set { _Spacing = value; } }
        public string Text { get; set; }
        public global::DevExpress.XtraLayout.TextAlignModeItem TextAlignMode { get; set; }
        public global::DevExpress.Utils.Locations TextLocation { get; set; }
        public System.Drawing.Size TextSize { get; set; }
        public int TextToControlDistance { get; set; }
        public bool TextVisible { get; set; }
        public global::DevExpress.XtraLayout.Utils.LayoutVisibility Visibility { get; set; }
    }
    public class EmptySpaceItem : global::DevExpress.XtraLayout.BaseLayoutItem
    {
    }
    public class LayoutControl : System.Windows.Forms.Panel, global::DevExpress.XtraEditors.IStyleController
    {
        private global::DevExpress.XtraLayout.OptionsCustomizationForm _OptionsCustomizationForm;
        public global::DevExpress.XtraLayout.OptionsCustomizationForm OptionsCustomizationForm { get { return _OptionsCustomizationForm ?? (_OptionsCustomizationForm = new global::DevExpress.XtraLayout.OptionsCustomizationForm()); } set { _OptionsCustomizationForm = value; } }
        private global::DevExpress.XtraLayout.LayoutControlGroup _Root;
        public global::DevExpress.XtraLayout.LayoutControlGroup Root { get { return _Root ?? (_Root = new global::DevExpress.XtraLayout.LayoutControlGroup()); } set { _Root = value; } }
    }
    public class LayoutControlGroup : global::DevExpress.XtraLayout.LayoutGroup
    {
    }
    public class LayoutControlItem : global::DevExpress.XtraLayout.BaseLayoutItem
    {
        public global::DevExpress.Utils.HorzAlignment ContentHorzAlignment { get; set; }
        public global::DevExpress.Utils.VertAlignment ContentVertAlignment { get; set; }
        public System.Windows.Forms.Control Control { get; set; }
        public System.Drawing.ContentAlignment ControlAlignment { get; set; }
    }
    public class LayoutGroup : global::DevExpress.XtraLayout.BaseLayoutItem
    {
        private global::DevExpress.Utils.AppearanceObject _AppearanceGroup;
        public global::DevExpress.Utils.AppearanceObject AppearanceGroup { get { return _AppearanceGroup ?? (_AppearanceGroup = new global::DevExpress.Utils.AppearanceObject()); } set { _AppearanceGroup = value; } }
        public int BestFitWeight { get; set; }
        public global::DevExpress.Utils.DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public bool GroupBordersVisible { get; set; }
        private global::DevExpress.XtraLayout.LayoutGroupItemCollection _Items;
        public global::DevExpress.XtraLayout.LayoutGroupItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.XtraLayout.LayoutGroupItemCollection()); } set { _Items = value; } }
        private global::DevExpress.XtraLayout.OptionsItemText _OptionsItemText;
        public global::DevExpress.XtraLayout.OptionsItemText OptionsItemText { get { return _OptionsItemText ?? (_OptionsItemText = new global::DevExpress.XtraLayout.OptionsItemText()); } set { _OptionsItemText = value; } }
    }
    public class LayoutGroupItemCollection : System.Collections.Generic.List<global::DevExpress.XtraLayout.BaseLayoutItem>
    {
        public object AddRange(global::DevExpress.XtraLayout.BaseLayoutItem[] p0) { return default(object); }
    }
    public class LayoutItem : global::DevExpress.XtraLayout.LayoutControlItem
    {
    }
    public class OptionsCustomizationForm
    {
        public object DesignTimeCustomizationFormPositionAndSize { get; set; }
    }
    public class OptionsItemText
    {
        public int TextToControlDistance { get; set; }
    }
    public class SimpleLabelAutoSizeMode
    {
    }
    public class SimpleLabelItem : global::DevExpress.XtraLayout.BaseLayoutItem
    {
        private global::DevExpress.XtraLayout.SimpleLabelAutoSizeMode _AutoSizeMode;
        public global::DevExpress.XtraLayout.SimpleLabelAutoSizeMode AutoSizeMode { get { return _AutoSizeMode ?? (_AutoSizeMode = new global::DevExpress.XtraLayout.SimpleLabelAutoSizeMode()); } set { _AutoSizeMode = value; } }
    }
    public enum SizeConstraintsType { Custom }
    public enum TextAlignModeItem { AutoSize, CustomSize }
}
