// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.DashboardCommon,
// only the types and members that the program uses. The dashboard object model is kept as plain data (the
// designer code of Win_Dashboards/Dashboard1 fills it); cards, charts, pies, colours and number formats are
// not evaluated. What runs: a DashboardSqlDataSource reads its queries' rows through System.Data.SqlClient,
// on the connection string that the dashboard's ConfigureDataConnection handler supplies.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using DevExpress.DataAccess.ConnectionParameters;
using DevExpress.DataAccess.Sql;

namespace DevExpress.DashboardCommon
{
    // ---------------------------------------------------------------- dashboard

    public delegate void DashboardConfigureDataConnectionEventHandler(object sender, DashboardConfigureDataConnectionEventArgs e);

    public class DashboardConfigureDataConnectionEventArgs : EventArgs
    {
        public DashboardConfigureDataConnectionEventArgs(string dataSourceName, DataConnectionParametersBase connectionParameters)
        {
            DataSourceName = dataSourceName;
            ConnectionParameters = connectionParameters;
        }

        /// <summary>The Name of the data source whose connection is being configured.</summary>
        public string DataSourceName { get; }
        /// <summary>The parameters the data source connects with; a handler changes them.</summary>
        public DataConnectionParametersBase ConnectionParameters { get; set; }
    }

    /// <summary>A dashboard: its data sources, items, layout and title.</summary>
    public class Dashboard : Component, ISupportInitialize
    {
        public DataSourceCollection DataSources { get; } = new DataSourceCollection();
        public DashboardItemCollection Items { get; } = new DashboardItemCollection();
        public DashboardLayoutGroup LayoutRoot { get; set; }
        public DashboardTitle Title { get; } = new DashboardTitle();

        /// <summary>Raised for each SQL data source before it connects (see DashboardSqlDataSource.Fill).</summary>
        public event DashboardConfigureDataConnectionEventHandler ConfigureDataConnection;

        protected internal virtual void OnConfigureDataConnection(DashboardConfigureDataConnectionEventArgs e)
        {
            ConfigureDataConnection?.Invoke(this, e);
        }

        /// <summary>Runs the queries of every SQL data source of this dashboard again.</summary>
        internal void FillDataSources()
        {
            foreach (IDashboardDataSource dataSource in DataSources)
                (dataSource as DashboardSqlDataSource)?.Fill(this);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DashboardTitle
    {
        public string Text { get; set; }
        public bool Visible { get; set; } = true;
    }

    // ---------------------------------------------------------------- data sources

    /// <summary>A data source of a dashboard.</summary>
    public interface IDashboardDataSource
    {
        string ComponentName { get; set; }
        string Name { get; set; }
    }

    public class DataSourceCollection : List<IDashboardDataSource>
    {
    }

    /// <summary>A data source over .NET objects. The program assigns it no data (it only names it in colour schemes).</summary>
    public class DashboardObjectDataSource : Component, IDashboardDataSource, ISupportInitialize
    {
        public string ComponentName { get; set; }
        public string Name { get; set; }
        public object DataSource { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>
    /// A data source over SQL queries. Fill raises the dashboard's ConfigureDataConnection with a
    /// CustomStringConnectionParameters and runs each query's SELECT on the connection string the handler
    /// leaves there. When no handler sets one, ConnectionName is used if it is itself a connection string
    /// (the program's designer code puts the connection string there).
    /// </summary>
    public class DashboardSqlDataSource : Component, IDashboardDataSource, ISupportInitialize
    {
        readonly DataSet result = new DataSet("Result");

        public string ComponentName { get; set; }
        public string Name { get; set; }
        public string ConnectionName { get; set; }
        public DataConnectionParametersBase ConnectionParameters { get; set; }
        public SqlQueryCollection Queries { get; } = new SqlQueryCollection();
        /// <summary>The designer's cached result schema; not used (the schema comes from the query).</summary>
        public string ResultSchemaSerializable { get; set; }

        /// <summary>The rows of the last Fill: one table per query, named as the query.</summary>
        public DataSet Result => result;

        public void Fill() => Fill(null);

        internal void Fill(Dashboard owner)
        {
            string connectionString = ResolveConnectionString(owner);
            result.Tables.Clear();
            using (var connection = new SqlConnection(connectionString))
            {
                connection.Open();
                foreach (SqlQuery query in Queries)
                {
                    var table = new DataTable(query.Name);
                    using (var command = new SqlCommand(query.ToSql(), connection))
                    using (var adapter = new SqlDataAdapter(command))
                        adapter.Fill(table);
                    result.Tables.Add(table);
                }
            }
        }

        string ResolveConnectionString(Dashboard owner)
        {
            var parameters = ConnectionParameters as CustomStringConnectionParameters ?? new CustomStringConnectionParameters();
            var e = new DashboardConfigureDataConnectionEventArgs(Name, parameters);
            owner?.OnConfigureDataConnection(e);
            if (e.ConnectionParameters is CustomStringConnectionParameters custom && !string.IsNullOrEmpty(custom.ConnectionString))
                return custom.ConnectionString;
            string name = ConnectionName ?? "";
            if (name.Contains("=")) return name;
            throw new InvalidOperationException("The data source '" + Name + "' has no connection string.");
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    // ---------------------------------------------------------------- items

    /// <summary>A dashboard item (card, pie, chart).</summary>
    public class DashboardItem : Component, ISupportInitialize
    {
        public string ComponentName { get; set; }
        public string Name { get; set; }
        public bool ShowCaption { get; set; } = true;
        public DashboardItemInteractivityOptions InteractivityOptions { get; } = new DashboardItemInteractivityOptions();

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DashboardItemCollection : List<DashboardItem>
    {
    }

    /// <summary>A dashboard item bound to a data source and one of its queries (DataMember).</summary>
    public class DataDashboardItem : DashboardItem
    {
        public IDashboardDataSource DataSource { get; set; }
        public string DataMember { get; set; }
        public DataItemRepository DataItemRepository { get; } = new DataItemRepository();
    }

    public class DashboardItemInteractivityOptions
    {
        public bool IgnoreMasterFilters { get; set; }
    }

    public enum ColoringMode { Default, None, Hue }

    public class DashboardItemColoringOptions
    {
        public ColoringMode MeasuresColoringMode { get; set; }
        public bool UseGlobalColors { get; set; } = true;
    }

    // cards

    public class CardDashboardItem : DataDashboardItem
    {
        public CardCollection Cards { get; } = new CardCollection();
        public CardItemFormatRuleCollection FormatRules { get; } = new CardItemFormatRuleCollection();
    }

    public class Card
    {
        readonly Dictionary<string, Measure> dataItems = new Dictionary<string, Measure>();

        public string Name { get; set; }
        public CardLightweightLayoutTemplate LayoutTemplate { get; set; } = new CardLightweightLayoutTemplate();
        /// <summary>Binds a measure to a card slot ("ActualValue", "TargetValue").</summary>
        public void AddDataItem(string id, Measure measure) { dataItems[id] = measure; }
    }

    public class CardCollection : List<Card>
    {
    }

    public class CardLightweightLayoutTemplate
    {
        public CardRowDataElement MainValue { get; } = new CardRowDataElement();
        public CardRowDataElement SubValue { get; } = new CardRowDataElement();
        public CardRowDataElement BottomValue { get; } = new CardRowDataElement();
        public CardRowDataElement DeltaIndicator { get; } = new CardRowDataElement();
        public CardRowDataElement Sparkline { get; } = new CardRowDataElement();
        public int? MaxWidth { get; set; }
        public int MinWidth { get; set; }
    }

    public enum CardRowDataElementType { ActualValue, TargetValue, AbsoluteVariation, PercentVariation, PercentOfTarget, CardName, DimensionValue, Title, Subtitle }

    public class CardRowDataElement
    {
        public CardRowDataElementType ValueType { get; set; }
        public int DimensionIndex { get; set; }
        public bool Visible { get; set; } = true;
    }

    public abstract class CardItemFormatRuleBase
    {
        public string Name { get; set; }
    }

    public class CardItemFormatRuleCollection : List<CardItemFormatRuleBase>
    {
    }

    public enum DeltaValueType { ActualValue, AbsoluteVariation, PercentVariation, PercentOfTarget, TargetValue }

    public class CardItemDeltaFormatRule : CardItemFormatRuleBase
    {
        public Card Card { get; set; }
        public FormatConditionValue Condition { get; set; }
        public DeltaValueType DeltaValueType { get; set; }
        /// <summary>Names the card element the rule applies to; not rendered.</summary>
        public void SetLayoutElementApplyTo(string element, object dimension) { }
    }

    public enum DashboardFormatCondition { Equal, NotEqual, Greater, GreaterOrEqual, Less, LessOrEqual, Between, NotBetween, BetweenOrEqual, NotBetweenOrEqual, ContainsText }

    public class FormatConditionValue
    {
        public DashboardFormatCondition Condition { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public IconSettings StyleSettings { get; set; }
    }

    /// <summary>The predefined icons of format rules, by number.</summary>
    public enum FormatConditionIconType { None = 0 }

    public class IconSettings
    {
        public FormatConditionIconType IconType { get; set; }
    }

    // pies and charts

    public class PieDashboardItem : DataDashboardItem
    {
        public DimensionCollection Arguments { get; } = new DimensionCollection();
        public MeasureCollection Values { get; } = new MeasureCollection();
        public ColorScheme ColorScheme { get; } = new ColorScheme();
        public DashboardItemColoringOptions ColoringOptions { get; } = new DashboardItemColoringOptions();
        public bool ShowPieCaptions { get; set; } = true;
    }

    public class ChartDashboardItem : DataDashboardItem
    {
        public DimensionCollection Arguments { get; } = new DimensionCollection();
        public DimensionCollection SeriesDimensions { get; } = new DimensionCollection();
        public ChartPaneCollection Panes { get; } = new ChartPaneCollection();
        public ChartAxisX AxisX { get; } = new ChartAxisX();
        public ColorScheme ColorScheme { get; } = new ColorScheme();
        public DashboardItemColoringOptions ColoringOptions { get; } = new DashboardItemColoringOptions();
    }

    public class ChartAxis
    {
        public DataItemNumericFormat NumericFormat { get; } = new DataItemNumericFormat();
        public string Title { get; set; }
        public bool TitleVisible { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class ChartAxisX : ChartAxis
    {
        public int VisiblePointsCount { get; set; }
    }

    public enum LogarithmicBase { Binary = 2, Decimal = 10 }

    public class ChartAxisY : ChartAxis
    {
        public bool AlwaysShowZeroLevel { get; set; }
        public LogarithmicBase LogarithmicBase { get; set; }
        public bool ShowGridLines { get; set; } = true;
    }

    public class ChartPane
    {
        public string Name { get; set; }
        public ChartAxisY PrimaryAxisY { get; } = new ChartAxisY();
        public ChartAxisY SecondaryAxisY { get; } = new ChartAxisY();
        public ChartSeriesCollection Series { get; } = new ChartSeriesCollection();
    }

    public class ChartPaneCollection : List<ChartPane>
    {
    }

    public abstract class ChartSeries
    {
    }

    public class ChartSeriesCollection : List<ChartSeries>
    {
    }

    public class SimpleSeries : ChartSeries
    {
        readonly Dictionary<string, Measure> dataItems = new Dictionary<string, Measure>();

        /// <summary>Binds a measure to a series slot ("Value").</summary>
        public void AddDataItem(string id, Measure measure) { dataItems[id] = measure; }
    }

    // colours

    public class ColorDefinition
    {
        public ColorDefinition(Color color) { Color = color; }
        public ColorDefinition(int paletteIndex) { PaletteIndex = paletteIndex; }

        public Color? Color { get; }
        public int? PaletteIndex { get; }
    }

    public class ColorScheme : List<ColorSchemeEntry>
    {
    }

    public class ColorSchemeEntry
    {
        public ColorDefinition ColorDefinition { get; set; }
        public IDashboardDataSource DataSource { get; set; }
        public ColorSchemeDimensionKeyCollection DimensionKeys { get; } = new ColorSchemeDimensionKeyCollection();
    }

    public class DimensionDefinition
    {
        public DimensionDefinition(string dataMember) { DataMember = dataMember; }

        public string DataMember { get; }
    }

    public class ColorSchemeDimensionKey
    {
        public ColorSchemeDimensionKey(DimensionDefinition definition, object value)
        {
            DimensionDefinition = definition;
            Value = value;
        }

        public DimensionDefinition DimensionDefinition { get; }
        public object Value { get; }
    }

    public class ColorSchemeDimensionKeyCollection : List<ColorSchemeDimensionKey>
    {
    }

    // ---------------------------------------------------------------- data items

    /// <summary>A column of the item's query used as a dimension or measure.</summary>
    public abstract class DataItem : ISupportInitialize
    {
        public string DataMember { get; set; }
        public DataItemNumericFormat NumericFormat { get; } = new DataItemNumericFormat();

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class Dimension : DataItem
    {
    }

    public enum SummaryType { Sum, Min, Max, Average, Count, CountDistinct }

    public class Measure : DataItem
    {
        public SummaryType SummaryType { get; set; }
    }

    public class DimensionCollection : List<Dimension>
    {
    }

    public class MeasureCollection : List<Measure>
    {
    }

    /// <summary>The data items of a dashboard item under their ids ("DataItem0", ...).</summary>
    public class DataItemRepository
    {
        readonly Dictionary<string, DataItem> items = new Dictionary<string, DataItem>();

        public void Add(DataItem dataItem, string id) { items[id] = dataItem; }
        public void Clear() { items.Clear(); }
        public int Count => items.Count;
    }

    public enum DataItemNumericFormatType { Auto, General, Number, Currency, Scientific, Percent, Custom }

    public enum DataItemNumericUnit { Auto, Ones, Thousands, Millions, Billions }

    public class DataItemNumericFormat
    {
        public DataItemNumericFormatType FormatType { get; set; }
        public string CustomFormatString { get; set; }
        public bool IncludeGroupSeparator { get; set; }
        public int Precision { get; set; }
        public DataItemNumericUnit Unit { get; set; }
    }

    // ---------------------------------------------------------------- layout

    public abstract class DashboardLayoutNode
    {
        public DashboardItem DashboardItem { get; set; }
        public double Weight { get; set; }
    }

    public class DashboardLayoutNodeCollection : List<DashboardLayoutNode>
    {
    }

    public class DashboardLayoutItem : DashboardLayoutNode
    {
    }

    public enum DashboardLayoutGroupOrientation { Horizontal, Vertical }

    public class DashboardLayoutGroup : DashboardLayoutNode
    {
        public DashboardLayoutNodeCollection ChildNodes { get; } = new DashboardLayoutNodeCollection();
        public DashboardLayoutGroupOrientation Orientation { get; set; }
    }
}
