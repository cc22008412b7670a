// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.DashboardCommon,
// only the types and members that the program uses.
namespace DevExpress.DashboardCommon
{
    public delegate void DashboardConfigureDataConnectionEventHandler(object sender, global::DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventArgs e);
    public class Card
    {
        private global::DevExpress.DashboardCommon.CardLightweightLayoutTemplate _LayoutTemplate;
        public global::DevExpress.DashboardCommon.CardLightweightLayoutTemplate LayoutTemplate { get { return _LayoutTemplate ?? (_LayoutTemplate = new global::DevExpress.DashboardCommon.CardLightweightLayoutTemplate()); } set { _LayoutTemplate = value; } }
        public string Name { get; set; }
        public object AddDataItem(string p0, global::DevExpress.DashboardCommon.Measure p1) { return default(object); }
    }
    public class CardCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.Card>
    {
        public object AddRange(global::DevExpress.DashboardCommon.Card[] p0) { return default(object); }
    }
    public class CardDashboardItem : global::DevExpress.DashboardCommon.DashboardItem
    {
        private global::DevExpress.DashboardCommon.CardCollection _Cards;
        public global::DevExpress.DashboardCommon.CardCollection Cards { get { return _Cards ?? (_Cards = new global::DevExpress.DashboardCommon.CardCollection()); } set { _Cards = value; } }
        private global::DevExpress.DashboardCommon.CardItemFormatRuleCollection _FormatRules;
        public global::DevExpress.DashboardCommon.CardItemFormatRuleCollection FormatRules { get { return _FormatRules ?? (_FormatRules = new global::DevExpress.DashboardCommon.CardItemFormatRuleCollection()); } set { _FormatRules = value; } }
    }
    public class CardItemDeltaFormatRule
    {
        private global::DevExpress.DashboardCommon.Card _Card;
        public global::DevExpress.DashboardCommon.Card Card { get { return _Card ?? (_Card = new global::DevExpress.DashboardCommon.Card()); } set { _Card = value; } }
        private global::DevExpress.DashboardCommon.FormatConditionValue _Condition;
        public global::DevExpress.DashboardCommon.FormatConditionValue Condition { get { return _Condition ?? (_Condition = new global::DevExpress.DashboardCommon.FormatConditionValue()); } set { _Condition = value; } }
        public global::DevExpress.DashboardCommon.DeltaValueType DeltaValueType { get; set; }
        public object SetLayoutElementApplyTo(string p0, object p1) { return default(object); }
    }
    public class CardItemFormatRuleBase
    {
        public string Name { get; set; }
    }
    public class CardItemFormatRuleCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.CardItemFormatRuleBase>
    {
        public object AddRange(global::DevExpress.DashboardCommon.CardItemFormatRuleBase[] p0) { return default(object); }
    }
    public class CardLightweightLayoutTemplate
    {
        private global::DevExpress.DashboardCommon.CardRowDataElement _BottomValue;
        public global::DevExpress.DashboardCommon.CardRowDataElement BottomValue { get { return _BottomValue ?? (_BottomValue = new global::DevExpress.DashboardCommon.CardRowDataElement()); } set { _BottomValue = value; } }
        private global::DevExpress.DashboardCommon.CardRowDataElement _DeltaIndicator;
        public global::DevExpress.DashboardCommon.CardRowDataElement DeltaIndicator { get { return _DeltaIndicator ?? (_DeltaIndicator = new global::DevExpress.DashboardCommon.CardRowDataElement()); } set { _DeltaIndicator = value; } }
        private global::DevExpress.DashboardCommon.CardRowDataElement _MainValue;
        public global::DevExpress.DashboardCommon.CardRowDataElement MainValue { get { return _MainValue ?? (_MainValue = new global::DevExpress.DashboardCommon.CardRowDataElement()); } set { _MainValue = value; } }
        public object MaxWidth { get; set; }
        public int MinWidth { get; set; }
        private global::DevExpress.DashboardCommon.CardRowDataElement _Sparkline;
        public global::DevExpress.DashboardCommon.CardRowDataElement Sparkline { get { return _Sparkline ?? (_Sparkline = new global::DevExpress.DashboardCommon.CardRowDataElement()); } set { _Sparkline = value; } }
        private global::DevExpress.DashboardCommon.CardRowDataElement _SubValue;
        public global::DevExpress.DashboardCommon.CardRowDataElement SubValue { get { return _SubValue ?? (_SubValue = new global::DevExpress.DashboardCommon.CardRowDataElement()); } set { _SubValue = value; } }
    }
    public class CardRowDataElement
    {
        public int DimensionIndex { get; set; }
        public global::DevExpress.DashboardCommon.CardRowDataElementType ValueType { get; set; }
        public bool Visible { get; set; }
    }
    public enum CardRowDataElementType { ActualValue, CardName, DimensionValue }
    public class ChartAxis
    {
        private global::DevExpress.DashboardCommon.DataItemNumericFormat _NumericFormat;
        public global::DevExpress.DashboardCommon.DataItemNumericFormat NumericFormat { get { return _NumericFormat ?? (_NumericFormat = new global::DevExpress.DashboardCommon.DataItemNumericFormat()); } set { _NumericFormat = value; } }
        public string Title { get; set; }
        public bool TitleVisible { get; set; }
        public bool Visible { get; set; }
    }
    public class ChartAxisX
    {
        public int VisiblePointsCount { get; set; }
    }
    public class ChartAxisY
    {
        public bool AlwaysShowZeroLevel { get; set; }
        private global::DevExpress.DashboardCommon.LogarithmicBase _LogarithmicBase;
        public global::DevExpress.DashboardCommon.LogarithmicBase LogarithmicBase { get { return _LogarithmicBase ?? (_LogarithmicBase = new global::DevExpress.DashboardCommon.LogarithmicBase()); } set { _LogarithmicBase = value; } }
        public bool ShowGridLines { get; set; }
    }
    public class ChartDashboardItem : global::DevExpress.DashboardCommon.DashboardItem
    {
        private global::DevExpress.DashboardCommon.DimensionCollection _Arguments;
        public global::DevExpress.DashboardCommon.DimensionCollection Arguments { get { return _Arguments ?? (_Arguments = new global::DevExpress.DashboardCommon.DimensionCollection()); } set { _Arguments = value; } }
        private global::DevExpress.DashboardCommon.ChartAxisX _AxisX;
        public global::DevExpress.DashboardCommon.ChartAxisX AxisX { get { return _AxisX ?? (_AxisX = new global::DevExpress.DashboardCommon.ChartAxisX()); } set { _AxisX = value; } }
        private global::DevExpress.DashboardCommon.ColorScheme _ColorScheme;
        public global::DevExpress.DashboardCommon.ColorScheme ColorScheme { get { return _ColorScheme ?? (_ColorScheme = new global::DevExpress.DashboardCommon.ColorScheme()); } set { _ColorScheme = value; } }
        private global::DevExpress.DashboardCommon.DashboardItemColoringOptions _ColoringOptions;
        public global::DevExpress.DashboardCommon.DashboardItemColoringOptions ColoringOptions { get { return _ColoringOptions ?? (_ColoringOptions = new global::DevExpress.DashboardCommon.DashboardItemColoringOptions()); } set { _ColoringOptions = value; } }
        private global::DevExpress.DashboardCommon.ChartPaneCollection _Panes;
        public global::DevExpress.DashboardCommon.ChartPaneCollection Panes { get { return _Panes ?? (_Panes = new global::DevExpress.DashboardCommon.ChartPaneCollection()); } set { _Panes = value; } }
        private global::DevExpress.DashboardCommon.DimensionCollection _SeriesDimensions;
        public global::DevExpress.DashboardCommon.DimensionCollection SeriesDimensions { get { return _SeriesDimensions ?? (_SeriesDimensions = new global::DevExpress.DashboardCommon.DimensionCollection()); } set { _SeriesDimensions = value; } }
    }
    public class ChartPane
    {
        public string Name { get; set; }
        private global::DevExpress.DashboardCommon.ChartAxisY _PrimaryAxisY;
        public global::DevExpress.DashboardCommon.ChartAxisY PrimaryAxisY { get { return _PrimaryAxisY ?? (_PrimaryAxisY = new global::DevExpress.DashboardCommon.ChartAxisY()); } set { _PrimaryAxisY = value; } }
        private global::DevExpress.DashboardCommon.ChartAxisY _SecondaryAxisY;
        public global::DevExpress.DashboardCommon.ChartAxisY SecondaryAxisY { get { return _SecondaryAxisY ?? (_SecondaryAxisY = new global::DevExpress.DashboardCommon.ChartAxisY()); } set { _SecondaryAxisY = value; } }
        private global::DevExpress.DashboardCommon.ChartSeriesCollection _Series;
        public global::DevExpress.DashboardCommon.ChartSeriesCollection Series { get { return _Series ?? (_Series = new global::DevExpress.DashboardCommon.ChartSeriesCollection()); } set { _Series = value; } }
    }
    public class ChartPaneCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.ChartPane>
    {
        public object AddRange(global::DevExpress.DashboardCommon.ChartPane[] p0) { return default(object); }
    }
    public class ChartSeries
    {
    }
    public class ChartSeriesCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.ChartSeries>
    {
        public object AddRange(global::DevExpress.DashboardCommon.ChartSeries[] p0) { return default(object); }
    }
    public class ColorDefinition
    {
        public ColorDefinition(System.Drawing.Color p0) { }
        public ColorDefinition(int p0) { }
        public ColorDefinition() { }
    }
    public class ColorScheme
    {
        public object AddRange(global::DevExpress.DashboardCommon.ColorSchemeEntry[] p0) { return default(object); }
    }
    public class ColorSchemeDimensionKey
    {
        public ColorSchemeDimensionKey(global::DevExpress.DashboardCommon.DimensionDefinition p0, string p1) { }
        public ColorSchemeDimensionKey() { }
    }
    public class ColorSchemeDimensionKeyCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.ColorSchemeDimensionKey>
    {
        public object AddRange(global::DevExpress.DashboardCommon.ColorSchemeDimensionKey[] p0) { return default(object); }
    }
    public class ColorSchemeEntry
    {
        private global::DevExpress.DashboardCommon.ColorDefinition _ColorDefinition;
        public global::DevExpress.DashboardCommon.ColorDefinition ColorDefinition { get { return _ColorDefinition ?? (_ColorDefinition = new global::DevExpress.DashboardCommon.ColorDefinition()); } set { _ColorDefinition = value; } }
        public global::DevExpress.DashboardCommon.IDashboardDataSource DataSource { get; set; }
        private global::DevExpress.DashboardCommon.ColorSchemeDimensionKeyCollection _DimensionKeys;
        public global::DevExpress.DashboardCommon.ColorSchemeDimensionKeyCollection DimensionKeys { get { return _DimensionKeys ?? (_DimensionKeys = new global::DevExpress.DashboardCommon.ColorSchemeDimensionKeyCollection()); } set { _DimensionKeys = value; } }
    }
    public enum ColoringMode { None }
    public class Dashboard : System.ComponentModel.Component
    {
        private global::DevExpress.DashboardCommon.DataSourceCollection _DataSources;
        public global::DevExpress.DashboardCommon.DataSourceCollection DataSources { get { return _DataSources ?? (_DataSources = new global::DevExpress.DashboardCommon.DataSourceCollection()); } set { _DataSources = value; } }
        private global::DevExpress.DashboardCommon.DashboardItemCollection _Items;
        public global::DevExpress.DashboardCommon.DashboardItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.DashboardCommon.DashboardItemCollection()); } set { _Items = value; } }
        private global::DevExpress.DashboardCommon.DashboardLayoutGroup _LayoutRoot;
        public global::DevExpress.DashboardCommon.DashboardLayoutGroup LayoutRoot { get { return _LayoutRoot ?? (_LayoutRoot = new global::DevExpress.DashboardCommon.DashboardLayoutGroup()); } set { _LayoutRoot = value; } }
        private global::DevExpress.DashboardCommon.DashboardTitle _Title;
        public global::DevExpress.DashboardCommon.DashboardTitle Title { get { return _Title ?? (_Title = new global::DevExpress.DashboardCommon.DashboardTitle()); } set { _Title = value; } }
        public event global::DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventHandler ConfigureDataConnection;
    }
    public class DashboardConfigureDataConnectionEventArgs : System.EventArgs
    {
        private global::DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase _ConnectionParameters;
        public global::DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase ConnectionParameters { get { return _ConnectionParameters ?? (_ConnectionParameters = new global::DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase()); } set { _ConnectionParameters = value; } }
        public string DataSourceName { get; set; }
    }
    public enum DashboardFormatCondition { Equal }
    public class DashboardItem
    {
        public string ComponentName { get; set; }
        private global::DevExpress.DashboardCommon.DashboardItemInteractivityOptions _InteractivityOptions;
        public global::DevExpress.DashboardCommon.DashboardItemInteractivityOptions InteractivityOptions { get { return _InteractivityOptions ?? (_InteractivityOptions = new global::DevExpress.DashboardCommon.DashboardItemInteractivityOptions()); } set { _InteractivityOptions = value; } }
        public string Name { get; set; }
        public bool ShowCaption { get; set; }
    }
    public class DashboardItemCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.DashboardItem>
    {
        public object AddRange(global::DevExpress.DashboardCommon.DashboardItem[] p0) { return default(object); }
    }
    public class DashboardItemColoringOptions
    {
        public global::DevExpress.DashboardCommon.ColoringMode MeasuresColoringMode { get; set; }
        public bool UseGlobalColors { get; set; }
    }
    public class DashboardItemInteractivityOptions
    {
        public bool IgnoreMasterFilters { get; set; }
    }
    public class DashboardLayoutGroup
    {
        private global::DevExpress.DashboardCommon.DashboardLayoutNodeCollection _ChildNodes;
        public global::DevExpress.DashboardCommon.DashboardLayoutNodeCollection ChildNodes { get { return _ChildNodes ?? (_ChildNodes = new global::DevExpress.DashboardCommon.DashboardLayoutNodeCollection()); } set { _ChildNodes = value; } }
        public global::DevExpress.DashboardCommon.DashboardLayoutGroupOrientation Orientation { get; set; }
    }
    public enum DashboardLayoutGroupOrientation { Horizontal }
    public class DashboardLayoutItem
    {
    }
    public class DashboardLayoutNode
    {
        private global::DevExpress.DashboardCommon.DashboardItem _DashboardItem;
        public global::DevExpress.DashboardCommon.DashboardItem DashboardItem { get { return _DashboardItem ?? (_DashboardItem = new global::DevExpress.DashboardCommon.DashboardItem()); } set { _DashboardItem = value; } }
        public double Weight { get; set; }
    }
    public class DashboardLayoutNodeCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.DashboardLayoutNode>
    {
        public object AddRange(global::DevExpress.DashboardCommon.DashboardLayoutNode[] p0) { return default(object); }
    }
    public class DashboardObjectDataSource : global::DevExpress.DashboardCommon.IDashboardDataSource
    {
        public string ComponentName { get; set; }
        public string Name { get; set; }
    }
    public class DashboardSqlDataSource : global::DevExpress.DashboardCommon.IDashboardDataSource
    {
        public string ComponentName { get; set; }
        public string ConnectionName { get; set; }
        public string Name { get; set; }
        private global::DevExpress.DataAccess.Sql.SqlQueryCollection _Queries;
        public global::DevExpress.DataAccess.Sql.SqlQueryCollection Queries { get { return _Queries ?? (_Queries = new global::DevExpress.DataAccess.Sql.SqlQueryCollection()); } set { _Queries = value; } }
        public string ResultSchemaSerializable { get; set; }
    }
    public class DashboardTitle
    {
        public string Text { get; set; }
    }
    public class DataDashboardItem
    {
        private global::DevExpress.DashboardCommon.DataItemRepository _DataItemRepository;
        public global::DevExpress.DashboardCommon.DataItemRepository DataItemRepository { get { return _DataItemRepository ?? (_DataItemRepository = new global::DevExpress.DashboardCommon.DataItemRepository()); } set { _DataItemRepository = value; } }
        public string DataMember { get; set; }
        public global::DevExpress.DashboardCommon.IDashboardDataSource DataSource { get; set; }
    }
    public class DataItem
    {
        public string DataMember { get; set; }
        private global::DevExpress.DashboardCommon.DataItemNumericFormat _NumericFormat;
        public global::DevExpress.DashboardCommon.DataItemNumericFormat NumericFormat { get { return _NumericFormat ?? (_NumericFormat = new global::DevExpress.DashboardCommon.DataItemNumericFormat()); } set { _NumericFormat = value; } }
    }
    public class DataItemNumericFormat
    {
        public string CustomFormatString { get; set; }
        public global::DevExpress.DashboardCommon.DataItemNumericFormatType FormatType { get; set; }
        public bool IncludeGroupSeparator { get; set; }
        public int Precision { get; set; }
        public global::DevExpress.DashboardCommon.DataItemNumericUnit Unit { get; set; }
    }
    public enum DataItemNumericFormatType { Custom, Number }
    public enum DataItemNumericUnit { Ones }
    public class DataItemRepository
    {
        public object Add(global::DevExpress.DashboardCommon.Dimension p0, string p1) { return default(object); }
        public object Add(global::DevExpress.DashboardCommon.Measure p0, string p1) { return default(object); }
        public object Clear() { return default(object); }
    }
    public class DataSourceCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.IDashboardDataSource>
    {
        public object AddRange(global::DevExpress.DashboardCommon.IDashboardDataSource[] p0) { return default(object); }
    }
    public enum DeltaValueType { ActualValue }
    public class Dimension
    {
    }
    public class DimensionCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.Dimension>
    {
        public object AddRange(global::DevExpress.DashboardCommon.Dimension[] p0) { return default(object); }
    }
    public class DimensionDefinition
    {
        public DimensionDefinition(string p0) { }
        public DimensionDefinition() { }
    }
    public class FormatConditionIconType
    {
    }
    public class FormatConditionValue
    {
        public global::DevExpress.DashboardCommon.DashboardFormatCondition Condition { get; set; }
        private global::DevExpress.DashboardCommon.IconSettings _StyleSettings;
        public global::DevExpress.DashboardCommon.IconSettings StyleSettings { get { return _StyleSettings ?? (_StyleSettings = new global::DevExpress.DashboardCommon.IconSettings()); } set { _StyleSettings = value; } }
        public object Value1 { get; set; }
    }
    public interface IDashboardDataSource { }
    public class IconSettings
    {
        private global::DevExpress.DashboardCommon.FormatConditionIconType _IconType;
        public global::DevExpress.DashboardCommon.FormatConditionIconType IconType { get { return _IconType ?? (_IconType = new global::DevExpress.DashboardCommon.FormatConditionIconType()); } set { _IconType = value; } }
    }
    public class LogarithmicBase
    {
    }
    public class Measure
    {
        public global::DevExpress.DashboardCommon.SummaryType SummaryType { get; set; }
    }
    public class MeasureCollection : System.Collections.Generic.List<global::DevExpress.DashboardCommon.Measure>
    {
        public object AddRange(global::DevExpress.DashboardCommon.Measure[] p0) { return default(object); }
    }
    public class PieDashboardItem : global::DevExpress.DashboardCommon.DashboardItem
    {
        private global::DevExpress.DashboardCommon.DimensionCollection _Arguments;
        public global::DevExpress.DashboardCommon.DimensionCollection Arguments { get { return _Arguments ?? (_Arguments = new global::DevExpress.DashboardCommon.DimensionCollection()); } set { _Arguments = value; } }
        private global::DevExpress.DashboardCommon.ColorScheme _ColorScheme;
        public global::DevExpress.DashboardCommon.ColorScheme ColorScheme { get { return _ColorScheme ?? (_ColorScheme = new global::DevExpress.DashboardCommon.ColorScheme()); } set { _ColorScheme = value; } }
        private global::DevExpress.DashboardCommon.DashboardItemColoringOptions _ColoringOptions;
        public global::DevExpress.DashboardCommon.DashboardItemColoringOptions ColoringOptions { get { return _ColoringOptions ?? (_ColoringOptions = new global::DevExpress.DashboardCommon.DashboardItemColoringOptions()); } set { _ColoringOptions = value; } }
        public bool ShowPieCaptions { get; set; }
        private global::DevExpress.DashboardCommon.MeasureCollection _Values;
        public global::DevExpress.DashboardCommon.MeasureCollection Values { get { return _Values ?? (_Values = new global::DevExpress.DashboardCommon.MeasureCollection()); } set { _Values = value; } }
    }
    public class SimpleSeries
    {
        public object AddDataItem(string p0, global::DevExpress.DashboardCommon.Measure p1) { return default(object); }
    }
    public enum SummaryType { Count }
}
