Namespace Win_Dashboards

    ''' <summary>
    ''' Defines a DevExpress dashboard that shows process status as four cards, a pie and a chart.
    ''' The constructor builds every item, data source and the layout through InitializeComponent.
    ''' When the dashboard connects, the ConfigureDataConnection handler replaces the connection
    ''' string of both SQL sources with the one from application settings.
    ''' </summary>
    Public Class Dashboard1
        Inherits DevExpress.DashboardCommon.Dashboard

        Private components As System.ComponentModel.IContainer = Nothing

        Public Sub New()
            MyBase.New()

            ' Dieser Aufruf ist für den Designer erforderlich.
            InitializeComponent()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' InitializeComponent never assigns components, so it can be Nothing here. The check
            ' avoids a NullReferenceException.
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
            ' This runs in every case, also when disposing is False.
            MyBase.Dispose(disposing)
        End Sub

#Region "Dashboard Designer generated code"

        ''' <summary>
        ''' Required method for Dashboard Designer support. Do not change
        ''' the contents of this method with the code editor.
        ''' </summary>
        Private Sub InitializeComponent()
            Dim Measure1 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim Card1 As DevExpress.DashboardCommon.Card = New DevExpress.DashboardCommon.Card()
            Dim CardLightweightLayoutTemplate1 As DevExpress.DashboardCommon.CardLightweightLayoutTemplate = New DevExpress.DashboardCommon.CardLightweightLayoutTemplate()
            Dim Measure2 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim Card2 As DevExpress.DashboardCommon.Card = New DevExpress.DashboardCommon.Card()
            Dim CardLightweightLayoutTemplate2 As DevExpress.DashboardCommon.CardLightweightLayoutTemplate = New DevExpress.DashboardCommon.CardLightweightLayoutTemplate()
            Dim Measure3 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim Card3 As DevExpress.DashboardCommon.Card = New DevExpress.DashboardCommon.Card()
            Dim CardLightweightLayoutTemplate3 As DevExpress.DashboardCommon.CardLightweightLayoutTemplate = New DevExpress.DashboardCommon.CardLightweightLayoutTemplate()
            Dim Measure4 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim Card4 As DevExpress.DashboardCommon.Card = New DevExpress.DashboardCommon.Card()
            Dim CardLightweightLayoutTemplate4 As DevExpress.DashboardCommon.CardLightweightLayoutTemplate = New DevExpress.DashboardCommon.CardLightweightLayoutTemplate()
            Dim DeltaFormatRule1 As DevExpress.DashboardCommon.CardItemDeltaFormatRule = New DevExpress.DashboardCommon.CardItemDeltaFormatRule()
            Dim FormatConditionValue1 As DevExpress.DashboardCommon.FormatConditionValue = New DevExpress.DashboardCommon.FormatConditionValue()
            Dim IconSettings1 As DevExpress.DashboardCommon.IconSettings = New DevExpress.DashboardCommon.IconSettings()
            Dim DeltaFormatRule2 As DevExpress.DashboardCommon.CardItemDeltaFormatRule = New DevExpress.DashboardCommon.CardItemDeltaFormatRule()
            Dim FormatConditionValue2 As DevExpress.DashboardCommon.FormatConditionValue = New DevExpress.DashboardCommon.FormatConditionValue()
            Dim IconSettings2 As DevExpress.DashboardCommon.IconSettings = New DevExpress.DashboardCommon.IconSettings()
            Dim DeltaFormatRule3 As DevExpress.DashboardCommon.CardItemDeltaFormatRule = New DevExpress.DashboardCommon.CardItemDeltaFormatRule()
            Dim FormatConditionValue3 As DevExpress.DashboardCommon.FormatConditionValue = New DevExpress.DashboardCommon.FormatConditionValue()
            Dim IconSettings3 As DevExpress.DashboardCommon.IconSettings = New DevExpress.DashboardCommon.IconSettings()
            Dim DeltaFormatRule4 As DevExpress.DashboardCommon.CardItemDeltaFormatRule = New DevExpress.DashboardCommon.CardItemDeltaFormatRule()
            Dim FormatConditionValue4 As DevExpress.DashboardCommon.FormatConditionValue = New DevExpress.DashboardCommon.FormatConditionValue()
            Dim IconSettings4 As DevExpress.DashboardCommon.IconSettings = New DevExpress.DashboardCommon.IconSettings()
            Dim Dimension1 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
            Dim ColorSchemeEntry1 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry2 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry3 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry4 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry5 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry6 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim Measure5 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim Dimension2 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
            Dim ColorSchemeEntry7 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry8 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry9 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry10 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim ColorSchemeEntry11 As DevExpress.DashboardCommon.ColorSchemeEntry = New DevExpress.DashboardCommon.ColorSchemeEntry()
            Dim Dimension3 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
            Dim Measure6 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
            Dim ChartPane1 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
            Dim SimpleSeries1 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
            Dim MsSqlConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.MsSqlConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.MsSqlConnectionParameters()
            Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
            Dim AllColumns1 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
            Dim ixleren_Change_Status As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dashboard1))
            Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
            Dim AllColumns2 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
            Dim ixleren_Change_Status1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
            Dim DashboardLayoutGroup1 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
            Dim DashboardLayoutItem1 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
            Dim DashboardLayoutGroup2 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
            Dim DashboardLayoutItem2 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
            Dim DashboardLayoutItem3 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
            Me.CardDashboardItem1 = New DevExpress.DashboardCommon.CardDashboardItem()
            Me.PieDashboardItem1 = New DevExpress.DashboardCommon.PieDashboardItem()
            Me.ChartDashboardItem1 = New DevExpress.DashboardCommon.ChartDashboardItem()
            Me.DashboardObjectDataSource3 = New DevExpress.DashboardCommon.DashboardObjectDataSource()
            Me.DashboardObjectDataSource4 = New DevExpress.DashboardCommon.DashboardObjectDataSource()
            Me.dashboardSqlDataSource1 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
            Me.DashboardSqlDataSource3 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
            CType(Me.CardDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure4, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PieDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Dimension1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure5, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ChartDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Dimension2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Dimension3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Measure6, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DashboardObjectDataSource3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DashboardObjectDataSource4, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DashboardSqlDataSource3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'CardDashboardItem1
            '
            Measure1.DataMember = "Flag_Erledigt"
            Measure1.NumericFormat.CustomFormatString = ""
            Measure1.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Number
            CardLightweightLayoutTemplate1.BottomValue.DimensionIndex = 0
            CardLightweightLayoutTemplate1.BottomValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.DimensionValue
            CardLightweightLayoutTemplate1.BottomValue.Visible = False
            CardLightweightLayoutTemplate1.DeltaIndicator.Visible = False
            CardLightweightLayoutTemplate1.MainValue.DimensionIndex = 0
            CardLightweightLayoutTemplate1.MainValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.ActualValue
            CardLightweightLayoutTemplate1.MainValue.Visible = True
            CardLightweightLayoutTemplate1.MaxWidth = CType(150, System.Nullable(Of Integer))
            CardLightweightLayoutTemplate1.MinWidth = 100
            CardLightweightLayoutTemplate1.Sparkline.Visible = False
            CardLightweightLayoutTemplate1.SubValue.DimensionIndex = 0
            CardLightweightLayoutTemplate1.SubValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.CardName
            CardLightweightLayoutTemplate1.SubValue.Visible = True
            Card1.LayoutTemplate = CardLightweightLayoutTemplate1
            Card1.Name = "Erledigt"
            Card1.AddDataItem("ActualValue", Measure1)
            Measure2.DataMember = "Flag_InBearbeittung"
            CardLightweightLayoutTemplate2.BottomValue.DimensionIndex = 0
            CardLightweightLayoutTemplate2.BottomValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.DimensionValue
            CardLightweightLayoutTemplate2.BottomValue.Visible = True
            CardLightweightLayoutTemplate2.DeltaIndicator.Visible = False
            CardLightweightLayoutTemplate2.MainValue.DimensionIndex = 0
            CardLightweightLayoutTemplate2.MainValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.ActualValue
            CardLightweightLayoutTemplate2.MainValue.Visible = True
            CardLightweightLayoutTemplate2.MaxWidth = CType(150, System.Nullable(Of Integer))
            CardLightweightLayoutTemplate2.MinWidth = 100
            CardLightweightLayoutTemplate2.Sparkline.Visible = False
            CardLightweightLayoutTemplate2.SubValue.DimensionIndex = 0
            CardLightweightLayoutTemplate2.SubValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.CardName
            CardLightweightLayoutTemplate2.SubValue.Visible = True
            Card2.LayoutTemplate = CardLightweightLayoutTemplate2
            Card2.Name = "In Bearbeitung"
            Card2.AddDataItem("ActualValue", Measure2)
            Measure3.DataMember = "Flag_Wiederaufnahme"
            CardLightweightLayoutTemplate3.BottomValue.DimensionIndex = 0
            CardLightweightLayoutTemplate3.BottomValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.DimensionValue
            CardLightweightLayoutTemplate3.BottomValue.Visible = True
            CardLightweightLayoutTemplate3.DeltaIndicator.Visible = False
            CardLightweightLayoutTemplate3.MainValue.DimensionIndex = 0
            CardLightweightLayoutTemplate3.MainValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.ActualValue
            CardLightweightLayoutTemplate3.MainValue.Visible = True
            CardLightweightLayoutTemplate3.MaxWidth = CType(150, System.Nullable(Of Integer))
            CardLightweightLayoutTemplate3.MinWidth = 100
            CardLightweightLayoutTemplate3.Sparkline.Visible = False
            CardLightweightLayoutTemplate3.SubValue.DimensionIndex = 0
            CardLightweightLayoutTemplate3.SubValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.CardName
            CardLightweightLayoutTemplate3.SubValue.Visible = True
            Card3.LayoutTemplate = CardLightweightLayoutTemplate3
            Card3.Name = "Zur Wiederaufnahme"
            Card3.AddDataItem("ActualValue", Measure3)
            Measure4.DataMember = "Flag_ZurKontrolle"
            CardLightweightLayoutTemplate4.BottomValue.DimensionIndex = 0
            CardLightweightLayoutTemplate4.BottomValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.DimensionValue
            CardLightweightLayoutTemplate4.BottomValue.Visible = True
            CardLightweightLayoutTemplate4.DeltaIndicator.Visible = False
            CardLightweightLayoutTemplate4.MainValue.DimensionIndex = 0
            CardLightweightLayoutTemplate4.MainValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.ActualValue
            CardLightweightLayoutTemplate4.MainValue.Visible = True
            CardLightweightLayoutTemplate4.MaxWidth = CType(150, System.Nullable(Of Integer))
            CardLightweightLayoutTemplate4.MinWidth = 100
            CardLightweightLayoutTemplate4.Sparkline.Visible = False
            CardLightweightLayoutTemplate4.SubValue.DimensionIndex = 0
            CardLightweightLayoutTemplate4.SubValue.ValueType = DevExpress.DashboardCommon.CardRowDataElementType.CardName
            CardLightweightLayoutTemplate4.SubValue.Visible = True
            Card4.LayoutTemplate = CardLightweightLayoutTemplate4
            Card4.Name = "Zur Kontrolle"
            Card4.AddDataItem("ActualValue", Measure4)
            Me.CardDashboardItem1.Cards.AddRange(New DevExpress.DashboardCommon.Card() {Card1, Card2, Card3, Card4})
            Me.CardDashboardItem1.ComponentName = "CardDashboardItem1"
            Me.CardDashboardItem1.DataItemRepository.Clear()
            Me.CardDashboardItem1.DataItemRepository.Add(Measure4, "DataItem3")
            Me.CardDashboardItem1.DataItemRepository.Add(Measure2, "DataItem1")
            Me.CardDashboardItem1.DataItemRepository.Add(Measure3, "DataItem2")
            Me.CardDashboardItem1.DataItemRepository.Add(Measure1, "DataItem0")
            Me.CardDashboardItem1.DataMember = "View_Dashboard_Bearbeitungsstand"
            Me.CardDashboardItem1.DataSource = Me.dashboardSqlDataSource1
            DeltaFormatRule1.Card = Card1
            FormatConditionValue1.Condition = DevExpress.DashboardCommon.DashboardFormatCondition.Equal
            IconSettings1.IconType = CType(45, DevExpress.DashboardCommon.FormatConditionIconType)
            FormatConditionValue1.StyleSettings = IconSettings1
            FormatConditionValue1.Value1 = -1
            DeltaFormatRule1.Condition = FormatConditionValue1
            DeltaFormatRule1.DeltaValueType = DevExpress.DashboardCommon.DeltaValueType.ActualValue
            DeltaFormatRule1.Name = "FormatRule 1"
            DeltaFormatRule1.SetLayoutElementApplyTo("Title", Nothing)
            DeltaFormatRule2.Card = Card2
            FormatConditionValue2.Condition = DevExpress.DashboardCommon.DashboardFormatCondition.Equal
            IconSettings2.IconType = CType(46, DevExpress.DashboardCommon.FormatConditionIconType)
            FormatConditionValue2.StyleSettings = IconSettings2
            FormatConditionValue2.Value1 = -1
            DeltaFormatRule2.Condition = FormatConditionValue2
            DeltaFormatRule2.DeltaValueType = DevExpress.DashboardCommon.DeltaValueType.ActualValue
            DeltaFormatRule2.Name = "FormatRule 3"
            DeltaFormatRule2.SetLayoutElementApplyTo("Title", Nothing)
            DeltaFormatRule3.Card = Card3
            FormatConditionValue3.Condition = DevExpress.DashboardCommon.DashboardFormatCondition.Equal
            IconSettings3.IconType = CType(47, DevExpress.DashboardCommon.FormatConditionIconType)
            FormatConditionValue3.StyleSettings = IconSettings3
            FormatConditionValue3.Value1 = -1
            DeltaFormatRule3.Condition = FormatConditionValue3
            DeltaFormatRule3.DeltaValueType = DevExpress.DashboardCommon.DeltaValueType.ActualValue
            DeltaFormatRule3.Name = "FormatRule 2"
            DeltaFormatRule3.SetLayoutElementApplyTo("Title", Nothing)
            DeltaFormatRule4.Card = Card4
            FormatConditionValue4.Condition = DevExpress.DashboardCommon.DashboardFormatCondition.Equal
            IconSettings4.IconType = CType(40, DevExpress.DashboardCommon.FormatConditionIconType)
            FormatConditionValue4.StyleSettings = IconSettings4
            FormatConditionValue4.Value1 = -1
            DeltaFormatRule4.Condition = FormatConditionValue4
            DeltaFormatRule4.DeltaValueType = DevExpress.DashboardCommon.DeltaValueType.ActualValue
            DeltaFormatRule4.Name = "FormatRule 4"
            DeltaFormatRule4.SetLayoutElementApplyTo("Title", Nothing)
            Me.CardDashboardItem1.FormatRules.AddRange(New DevExpress.DashboardCommon.CardItemFormatRuleBase() {DeltaFormatRule1, DeltaFormatRule2, DeltaFormatRule3, DeltaFormatRule4})
            Me.CardDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
            Me.CardDashboardItem1.Name = "Bearbeitungsstand Prozesse"
            Me.CardDashboardItem1.ShowCaption = True
            '
            'PieDashboardItem1
            '
            Dimension1.DataMember = "status"
            Me.PieDashboardItem1.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension1})
            Me.PieDashboardItem1.ColoringOptions.UseGlobalColors = False
            ColorSchemeEntry1.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-14245881))
            ColorSchemeEntry1.DataSource = Me.DashboardObjectDataSource3
            ColorSchemeEntry1.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Erledigt")})
            ColorSchemeEntry2.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-1275068416))
            ColorSchemeEntry2.DataSource = Me.DashboardObjectDataSource3
            ColorSchemeEntry2.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "offene Posten")})
            ColorSchemeEntry3.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-256))
            ColorSchemeEntry3.DataSource = Me.DashboardObjectDataSource3
            ColorSchemeEntry3.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Zur Kontrolle")})
            ColorSchemeEntry4.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(1)
            ColorSchemeEntry4.DataSource = Me.DashboardObjectDataSource3
            ColorSchemeEntry4.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Zur Wiederaufnahme")})
            ColorSchemeEntry5.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-16645373))
            ColorSchemeEntry5.DataSource = Me.DashboardObjectDataSource3
            ColorSchemeEntry6.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(15)
            ColorSchemeEntry6.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry6.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Erledigte Prozesse")})
            Me.PieDashboardItem1.ColorScheme.AddRange(New DevExpress.DashboardCommon.ColorSchemeEntry() {ColorSchemeEntry1, ColorSchemeEntry2, ColorSchemeEntry3, ColorSchemeEntry4, ColorSchemeEntry5, ColorSchemeEntry6})
            Me.PieDashboardItem1.ComponentName = "PieDashboardItem1"
            Measure5.DataMember = "status"
            Measure5.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
            Me.PieDashboardItem1.DataItemRepository.Clear()
            Me.PieDashboardItem1.DataItemRepository.Add(Dimension1, "DataItem1")
            Me.PieDashboardItem1.DataItemRepository.Add(Measure5, "DataItem0")
            Me.PieDashboardItem1.DataMember = "View_Dashboard_Bearbeitungsstand"
            Me.PieDashboardItem1.DataSource = Me.dashboardSqlDataSource1
            Me.PieDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
            Me.PieDashboardItem1.Name = "Prozesse Verteilung"
            Me.PieDashboardItem1.ShowCaption = True
            Me.PieDashboardItem1.ShowPieCaptions = False
            Me.PieDashboardItem1.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure5})
            '
            'ChartDashboardItem1
            '
            Dimension2.DataMember = "kuerzel"
            Me.ChartDashboardItem1.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension2})
            Me.ChartDashboardItem1.AxisX.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Custom
            Me.ChartDashboardItem1.AxisX.NumericFormat.Precision = 0
            Me.ChartDashboardItem1.AxisX.NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
            Me.ChartDashboardItem1.AxisX.TitleVisible = False
            Me.ChartDashboardItem1.AxisX.VisiblePointsCount = 1
            Me.ChartDashboardItem1.ColoringOptions.MeasuresColoringMode = DevExpress.DashboardCommon.ColoringMode.None
            Me.ChartDashboardItem1.ColoringOptions.UseGlobalColors = False
            ColorSchemeEntry7.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-14245881))
            ColorSchemeEntry7.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry7.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Erledigte Prozesse")})
            ColorSchemeEntry8.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-16777216))
            ColorSchemeEntry8.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry9.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-16777216))
            ColorSchemeEntry9.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry9.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Zur Kontrolle freigegeben")})
            ColorSchemeEntry10.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(System.Drawing.Color.FromArgb(-256))
            ColorSchemeEntry10.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry10.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Offene Prozesse")})
            ColorSchemeEntry11.ColorDefinition = New DevExpress.DashboardCommon.ColorDefinition(1)
            ColorSchemeEntry11.DataSource = Me.DashboardObjectDataSource4
            ColorSchemeEntry11.DimensionKeys.AddRange(New DevExpress.DashboardCommon.ColorSchemeDimensionKey() {New DevExpress.DashboardCommon.ColorSchemeDimensionKey(New DevExpress.DashboardCommon.DimensionDefinition("status"), "Zur Wiederaufnahme fällige")})
            Me.ChartDashboardItem1.ColorScheme.AddRange(New DevExpress.DashboardCommon.ColorSchemeEntry() {ColorSchemeEntry7, ColorSchemeEntry8, ColorSchemeEntry9, ColorSchemeEntry10, ColorSchemeEntry11})
            Me.ChartDashboardItem1.ComponentName = "ChartDashboardItem1"
            Dimension3.DataMember = "status"
            Measure6.DataMember = "status"
            Measure6.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
            Me.ChartDashboardItem1.DataItemRepository.Clear()
            Me.ChartDashboardItem1.DataItemRepository.Add(Dimension2, "DataItem1")
            Me.ChartDashboardItem1.DataItemRepository.Add(Dimension3, "DataItem2")
            Me.ChartDashboardItem1.DataItemRepository.Add(Measure6, "DataItem0")
            Me.ChartDashboardItem1.DataMember = "View_Dashboard_Beabeitungsstand_Chart"
            Me.ChartDashboardItem1.DataSource = Me.DashboardSqlDataSource3
            Me.ChartDashboardItem1.InteractivityOptions.IgnoreMasterFilters = False
            Me.ChartDashboardItem1.Name = "Übersicht Prozesse"
            ChartPane1.Name = "Bereich 1"
            ChartPane1.PrimaryAxisY.AlwaysShowZeroLevel = True
            ChartPane1.PrimaryAxisY.LogarithmicBase = CType(0, DevExpress.DashboardCommon.LogarithmicBase)
            ChartPane1.PrimaryAxisY.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Custom
            ChartPane1.PrimaryAxisY.NumericFormat.IncludeGroupSeparator = True
            ChartPane1.PrimaryAxisY.NumericFormat.Precision = 0
            ChartPane1.PrimaryAxisY.NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
            ChartPane1.PrimaryAxisY.ShowGridLines = False
            ChartPane1.PrimaryAxisY.Title = "Anzahl Prozesse"
            ChartPane1.PrimaryAxisY.TitleVisible = True
            ChartPane1.SecondaryAxisY.AlwaysShowZeroLevel = True
            ChartPane1.SecondaryAxisY.NumericFormat.FormatType = DevExpress.DashboardCommon.DataItemNumericFormatType.Number
            ChartPane1.SecondaryAxisY.NumericFormat.Precision = 0
            ChartPane1.SecondaryAxisY.NumericFormat.Unit = DevExpress.DashboardCommon.DataItemNumericUnit.Ones
            ChartPane1.SecondaryAxisY.ShowGridLines = False
            ChartPane1.SecondaryAxisY.TitleVisible = True
            ChartPane1.SecondaryAxisY.Visible = False
            SimpleSeries1.AddDataItem("Value", Measure6)
            ChartPane1.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {SimpleSeries1})
            Me.ChartDashboardItem1.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {ChartPane1})
            Me.ChartDashboardItem1.SeriesDimensions.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension3})
            Me.ChartDashboardItem1.ShowCaption = True
            '
            'DashboardObjectDataSource3
            '
            Me.DashboardObjectDataSource3.ComponentName = "DashboardObjectDataSource3"
            Me.DashboardObjectDataSource3.Name = "Objekt als Datenquelle 1"
            '
            'DashboardObjectDataSource4
            '
            Me.DashboardObjectDataSource4.ComponentName = "DashboardObjectDataSource4"
            Me.DashboardObjectDataSource4.Name = "Objekt als Datenquelle 2"
            '
            'dashboardSqlDataSource1
            '
            Me.dashboardSqlDataSource1.ComponentName = "DashboardSqlDataSource1"
            Me.dashboardSqlDataSource1.ConnectionName = Global.IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
            Me.dashboardSqlDataSource1.Name = "SQL-Datenquelle 1"
            ixleren_Change_Status.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""692"" />"
            ixleren_Change_Status.Name = "View_Dashboard_Bearbeitungsstand"
            AllColumns1.Table = ixleren_Change_Status
            SelectQuery1.Columns.Add(AllColumns1)
            SelectQuery1.Name = "View_Dashboard_Bearbeitungsstand"
            SelectQuery1.Tables.Add(ixleren_Change_Status)
            Me.dashboardSqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
            Me.dashboardSqlDataSource1.ResultSchemaSerializable = resources.GetString("dashboardSqlDataSource1.ResultSchemaSerializable")
            '
            'DashboardSqlDataSource3
            '
            Me.DashboardSqlDataSource3.ComponentName = "DashboardSqlDataSource3"
            Me.DashboardSqlDataSource3.ConnectionName = Global.IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
            Me.DashboardSqlDataSource3.Name = "SQL-Datenquelle 3"
            ixleren_Change_Status1.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""218"" />"
            ixleren_Change_Status1.Name = "View_Dashboard_Beabeitungsstand_Chart"
            AllColumns2.Table = ixleren_Change_Status1
            SelectQuery2.Columns.Add(AllColumns2)
            SelectQuery2.Name = "View_Dashboard_Beabeitungsstand_Chart"
            SelectQuery2.Tables.Add(ixleren_Change_Status1)
            Me.DashboardSqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
            Me.DashboardSqlDataSource3.ResultSchemaSerializable = resources.GetString("DashboardSqlDataSource3.ResultSchemaSerializable")
            Me.DataSources.AddRange(New DevExpress.DashboardCommon.IDashboardDataSource() {Me.DashboardObjectDataSource3, Me.DashboardObjectDataSource4, Me.dashboardSqlDataSource1, Me.DashboardSqlDataSource3})
            Me.Items.AddRange(New DevExpress.DashboardCommon.DashboardItem() {Me.CardDashboardItem1, Me.PieDashboardItem1, Me.ChartDashboardItem1})
            DashboardLayoutItem1.DashboardItem = Me.CardDashboardItem1
            DashboardLayoutItem1.Weight = 28.21497120921305
            DashboardLayoutItem2.DashboardItem = Me.PieDashboardItem1
            DashboardLayoutItem2.Weight = 50.02570694087404
            DashboardLayoutItem3.DashboardItem = Me.ChartDashboardItem1
            DashboardLayoutItem3.Weight = 49.97429305912596
            DashboardLayoutGroup2.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem2, DashboardLayoutItem3})
            DashboardLayoutGroup2.DashboardItem = Nothing
            DashboardLayoutGroup2.Weight = 71.78502879078695
            DashboardLayoutGroup1.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem1, DashboardLayoutGroup2})
            DashboardLayoutGroup1.DashboardItem = Nothing
            DashboardLayoutGroup1.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
            DashboardLayoutGroup1.Weight = 100.0R
            Me.LayoutRoot = DashboardLayoutGroup1
            Me.Title.Text = "Dashboard"
            CType(Measure1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Measure2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Measure3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Measure4, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.CardDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Dimension1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Measure5, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PieDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Dimension2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Dimension3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Measure6, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ChartDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DashboardObjectDataSource3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DashboardObjectDataSource4, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DashboardSqlDataSource3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

#End Region

        Private Sub Dashboard1_ConfigureDataConnection(ByVal sender As System.Object, ByVal e As DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventArgs) Handles Me.ConfigureDataConnection
            ' These names must match the Name values given to both SQL data sources in
            ' InitializeComponent. Renaming either one there makes this handler skip it.
            If (e.DataSourceName = "SQL-Datenquelle 1") Or (e.DataSourceName = "SQL-Datenquelle 3") Then
                ' Throws InvalidCastException if the data source supplies any other parameter
                ' type.
                Dim connectionParameters As DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters = CType(CObj(e.ConnectionParameters), DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters)
                ' The designer also set ConnectionName from this same setting, so design time and
                ' run time both read one configured value.
                connectionParameters.ConnectionString = My.MySettings.Default.IXLEREN_ConnectionString
            End If
        End Sub

        ''' <summary>
        ''' The horizontal root gives this card item weight 28.2 and the pie-and-chart group 71.8.
        ''' At 1000 px wide, the cards get about 282 px, and the pie and chart share the rest
        ''' roughly in half.
        ''' </summary>
        Friend WithEvents CardDashboardItem1 As DevExpress.DashboardCommon.CardDashboardItem
        ''' <summary>
        ''' Feeds both the cards and the pie from View_Dashboard_Bearbeitungsstand.
        ''' </summary>
        Friend WithEvents dashboardSqlDataSource1 As DevExpress.DashboardCommon.DashboardSqlDataSource
        Friend WithEvents PieDashboardItem1 As DevExpress.DashboardCommon.PieDashboardItem
        ''' <summary>
        ''' In this class, this source and the next are referenced only by the pie and chart color
        ''' scheme entries.
        ''' </summary>
        Friend WithEvents DashboardObjectDataSource3 As DevExpress.DashboardCommon.DashboardObjectDataSource
        Friend WithEvents DashboardObjectDataSource4 As DevExpress.DashboardCommon.DashboardObjectDataSource
        Friend WithEvents ChartDashboardItem1 As DevExpress.DashboardCommon.ChartDashboardItem
        ''' <summary>
        ''' Feeds only the chart, from View_Dashboard_Beabeitungsstand_Chart.
        ''' </summary>
        Friend WithEvents DashboardSqlDataSource3 As DevExpress.DashboardCommon.DashboardSqlDataSource
    End Class

End Namespace
