Option Strict Off
Option Explicit On

' Dataset-level part of IXLERENDataSet: table fields and properties, constructors, InitClass/InitVars,
' Clone, ShouldSerialize*, SchemaSerializationMode. The tables are in IXLERENDataSet.Designer.vb,
' IXLERENDataSet.2-7.Designer.vb (first-commit fragments, completed) and IXLERENDataSet.8.Designer.vb.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("IXLERENDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet

    Private tableTreeViewIxleRen As TreeViewIxleRenDataTable

    Private tableView_TreeviewArbeitsplatz As View_TreeviewArbeitsplatzDataTable

    Private tableArbeitshilfen As ArbeitshilfenDataTable

    Private tableArbeitshilfen_historie As Arbeitshilfen_historieDataTable

    Private tableView_IxleRen As View_IxleRenDataTable

    Private tableView_IxleRen_Alle As View_IxleRen_AlleDataTable

    Private tableView_Dashboard_Bearbeitungsstand As View_Dashboard_BearbeitungsstandDataTable

    Private tableView_Dashboard_Beabeitungsstand_Chart As View_Dashboard_Beabeitungsstand_ChartDataTable

    Private tableView_IxleRen_Individuel As View_IxleRen_IndividuelDataTable

    Private tableView_GARRIBEX_Individuelle_Dateien As View_GARRIBEX_Individuelle_DateienDataTable

    Private tableTreeViewIxleRenAnlageA As TreeViewIxleRenAnlageADataTable

    Private tableTreeViewIxleRenAnlageB As TreeViewIxleRenAnlageBDataTable

    Private tableView_Treeview As View_TreeviewDataTable

    Private tableView_ArbeitshilfenUser As View_ArbeitshilfenUserDataTable

    Private tableBenutzer As BenutzerDataTable

    Private tableUserProfile As UserProfileDataTable

    Private tableAnrede As AnredeDataTable

    Private tableArbeitshilfen_Ablage As Arbeitshilfen_AblageDataTable

    Private tableTreeView As TreeViewDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TreeViewIxleRen")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenDataTable(ds.Tables("TreeViewIxleRen")))
            End If
            If (Not (ds.Tables("View_TreeviewArbeitsplatz")) Is Nothing) Then
                MyBase.Tables.Add(New View_TreeviewArbeitsplatzDataTable(ds.Tables("View_TreeviewArbeitsplatz")))
            End If
            If (Not (ds.Tables("Arbeitshilfen")) Is Nothing) Then
                MyBase.Tables.Add(New ArbeitshilfenDataTable(ds.Tables("Arbeitshilfen")))
            End If
            If (Not (ds.Tables("Arbeitshilfen_historie")) Is Nothing) Then
                MyBase.Tables.Add(New Arbeitshilfen_historieDataTable(ds.Tables("Arbeitshilfen_historie")))
            End If
            If (Not (ds.Tables("View_IxleRen")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRenDataTable(ds.Tables("View_IxleRen")))
            End If
            If (Not (ds.Tables("View_IxleRen_Alle")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRen_AlleDataTable(ds.Tables("View_IxleRen_Alle")))
            End If
            If (Not (ds.Tables("View_Dashboard_Bearbeitungsstand")) Is Nothing) Then
                MyBase.Tables.Add(New View_Dashboard_BearbeitungsstandDataTable(ds.Tables("View_Dashboard_Bearbeitungsstand")))
            End If
            If (Not (ds.Tables("View_Dashboard_Beabeitungsstand_Chart")) Is Nothing) Then
                MyBase.Tables.Add(New View_Dashboard_Beabeitungsstand_ChartDataTable(ds.Tables("View_Dashboard_Beabeitungsstand_Chart")))
            End If
            If (Not (ds.Tables("View_IxleRen_Individuel")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRen_IndividuelDataTable(ds.Tables("View_IxleRen_Individuel")))
            End If
            If (Not (ds.Tables("View_GARRIBEX_Individuelle_Dateien")) Is Nothing) Then
                MyBase.Tables.Add(New View_GARRIBEX_Individuelle_DateienDataTable(ds.Tables("View_GARRIBEX_Individuelle_Dateien")))
            End If
            If (Not (ds.Tables("TreeViewIxleRenAnlageA")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenAnlageADataTable(ds.Tables("TreeViewIxleRenAnlageA")))
            End If
            If (Not (ds.Tables("TreeViewIxleRenAnlageB")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenAnlageBDataTable(ds.Tables("TreeViewIxleRenAnlageB")))
            End If
            If (Not (ds.Tables("View_Treeview")) Is Nothing) Then
                MyBase.Tables.Add(New View_TreeviewDataTable(ds.Tables("View_Treeview")))
            End If
            If (Not (ds.Tables("View_ArbeitshilfenUser")) Is Nothing) Then
                MyBase.Tables.Add(New View_ArbeitshilfenUserDataTable(ds.Tables("View_ArbeitshilfenUser")))
            End If
            If (Not (ds.Tables("Benutzer")) Is Nothing) Then
                MyBase.Tables.Add(New BenutzerDataTable(ds.Tables("Benutzer")))
            End If
            If (Not (ds.Tables("UserProfile")) Is Nothing) Then
                MyBase.Tables.Add(New UserProfileDataTable(ds.Tables("UserProfile")))
            End If
            If (Not (ds.Tables("Anrede")) Is Nothing) Then
                MyBase.Tables.Add(New AnredeDataTable(ds.Tables("Anrede")))
            End If
            If (Not (ds.Tables("Arbeitshilfen_Ablage")) Is Nothing) Then
                MyBase.Tables.Add(New Arbeitshilfen_AblageDataTable(ds.Tables("Arbeitshilfen_Ablage")))
            End If
            If (Not (ds.Tables("TreeView")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewDataTable(ds.Tables("TreeView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeViewIxleRen() As TreeViewIxleRenDataTable
        Get
            Return Me.tableTreeViewIxleRen
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_TreeviewArbeitsplatz() As View_TreeviewArbeitsplatzDataTable
        Get
            Return Me.tableView_TreeviewArbeitsplatz
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arbeitshilfen() As ArbeitshilfenDataTable
        Get
            Return Me.tableArbeitshilfen
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arbeitshilfen_historie() As Arbeitshilfen_historieDataTable
        Get
            Return Me.tableArbeitshilfen_historie
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_IxleRen() As View_IxleRenDataTable
        Get
            Return Me.tableView_IxleRen
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_IxleRen_Alle() As View_IxleRen_AlleDataTable
        Get
            Return Me.tableView_IxleRen_Alle
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Dashboard_Bearbeitungsstand() As View_Dashboard_BearbeitungsstandDataTable
        Get
            Return Me.tableView_Dashboard_Bearbeitungsstand
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Dashboard_Beabeitungsstand_Chart() As View_Dashboard_Beabeitungsstand_ChartDataTable
        Get
            Return Me.tableView_Dashboard_Beabeitungsstand_Chart
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_IxleRen_Individuel() As View_IxleRen_IndividuelDataTable
        Get
            Return Me.tableView_IxleRen_Individuel
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_GARRIBEX_Individuelle_Dateien() As View_GARRIBEX_Individuelle_DateienDataTable
        Get
            Return Me.tableView_GARRIBEX_Individuelle_Dateien
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeViewIxleRenAnlageA() As TreeViewIxleRenAnlageADataTable
        Get
            Return Me.tableTreeViewIxleRenAnlageA
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeViewIxleRenAnlageB() As TreeViewIxleRenAnlageBDataTable
        Get
            Return Me.tableTreeViewIxleRenAnlageB
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Treeview() As View_TreeviewDataTable
        Get
            Return Me.tableView_Treeview
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_ArbeitshilfenUser() As View_ArbeitshilfenUserDataTable
        Get
            Return Me.tableView_ArbeitshilfenUser
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Benutzer() As BenutzerDataTable
        Get
            Return Me.tableBenutzer
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserProfile() As UserProfileDataTable
        Get
            Return Me.tableUserProfile
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anrede() As AnredeDataTable
        Get
            Return Me.tableAnrede
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arbeitshilfen_Ablage() As Arbeitshilfen_AblageDataTable
        Get
            Return Me.tableArbeitshilfen_Ablage
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeView() As TreeViewDataTable
        Get
            Return Me.tableTreeView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As IXLERENDataSet = CType(MyBase.Clone,IXLERENDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TreeViewIxleRen")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenDataTable(ds.Tables("TreeViewIxleRen")))
            End If
            If (Not (ds.Tables("View_TreeviewArbeitsplatz")) Is Nothing) Then
                MyBase.Tables.Add(New View_TreeviewArbeitsplatzDataTable(ds.Tables("View_TreeviewArbeitsplatz")))
            End If
            If (Not (ds.Tables("Arbeitshilfen")) Is Nothing) Then
                MyBase.Tables.Add(New ArbeitshilfenDataTable(ds.Tables("Arbeitshilfen")))
            End If
            If (Not (ds.Tables("Arbeitshilfen_historie")) Is Nothing) Then
                MyBase.Tables.Add(New Arbeitshilfen_historieDataTable(ds.Tables("Arbeitshilfen_historie")))
            End If
            If (Not (ds.Tables("View_IxleRen")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRenDataTable(ds.Tables("View_IxleRen")))
            End If
            If (Not (ds.Tables("View_IxleRen_Alle")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRen_AlleDataTable(ds.Tables("View_IxleRen_Alle")))
            End If
            If (Not (ds.Tables("View_Dashboard_Bearbeitungsstand")) Is Nothing) Then
                MyBase.Tables.Add(New View_Dashboard_BearbeitungsstandDataTable(ds.Tables("View_Dashboard_Bearbeitungsstand")))
            End If
            If (Not (ds.Tables("View_Dashboard_Beabeitungsstand_Chart")) Is Nothing) Then
                MyBase.Tables.Add(New View_Dashboard_Beabeitungsstand_ChartDataTable(ds.Tables("View_Dashboard_Beabeitungsstand_Chart")))
            End If
            If (Not (ds.Tables("View_IxleRen_Individuel")) Is Nothing) Then
                MyBase.Tables.Add(New View_IxleRen_IndividuelDataTable(ds.Tables("View_IxleRen_Individuel")))
            End If
            If (Not (ds.Tables("View_GARRIBEX_Individuelle_Dateien")) Is Nothing) Then
                MyBase.Tables.Add(New View_GARRIBEX_Individuelle_DateienDataTable(ds.Tables("View_GARRIBEX_Individuelle_Dateien")))
            End If
            If (Not (ds.Tables("TreeViewIxleRenAnlageA")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenAnlageADataTable(ds.Tables("TreeViewIxleRenAnlageA")))
            End If
            If (Not (ds.Tables("TreeViewIxleRenAnlageB")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewIxleRenAnlageBDataTable(ds.Tables("TreeViewIxleRenAnlageB")))
            End If
            If (Not (ds.Tables("View_Treeview")) Is Nothing) Then
                MyBase.Tables.Add(New View_TreeviewDataTable(ds.Tables("View_Treeview")))
            End If
            If (Not (ds.Tables("View_ArbeitshilfenUser")) Is Nothing) Then
                MyBase.Tables.Add(New View_ArbeitshilfenUserDataTable(ds.Tables("View_ArbeitshilfenUser")))
            End If
            If (Not (ds.Tables("Benutzer")) Is Nothing) Then
                MyBase.Tables.Add(New BenutzerDataTable(ds.Tables("Benutzer")))
            End If
            If (Not (ds.Tables("UserProfile")) Is Nothing) Then
                MyBase.Tables.Add(New UserProfileDataTable(ds.Tables("UserProfile")))
            End If
            If (Not (ds.Tables("Anrede")) Is Nothing) Then
                MyBase.Tables.Add(New AnredeDataTable(ds.Tables("Anrede")))
            End If
            If (Not (ds.Tables("Arbeitshilfen_Ablage")) Is Nothing) Then
                MyBase.Tables.Add(New Arbeitshilfen_AblageDataTable(ds.Tables("Arbeitshilfen_Ablage")))
            End If
            If (Not (ds.Tables("TreeView")) Is Nothing) Then
                MyBase.Tables.Add(New TreeViewDataTable(ds.Tables("TreeView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTreeViewIxleRen = CType(MyBase.Tables("TreeViewIxleRen"),TreeViewIxleRenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeViewIxleRen) Is Nothing) Then
                Me.tableTreeViewIxleRen.InitVars
            End If
        End If
        Me.tableView_TreeviewArbeitsplatz = CType(MyBase.Tables("View_TreeviewArbeitsplatz"),View_TreeviewArbeitsplatzDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_TreeviewArbeitsplatz) Is Nothing) Then
                Me.tableView_TreeviewArbeitsplatz.InitVars
            End If
        End If
        Me.tableArbeitshilfen = CType(MyBase.Tables("Arbeitshilfen"),ArbeitshilfenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArbeitshilfen) Is Nothing) Then
                Me.tableArbeitshilfen.InitVars
            End If
        End If
        Me.tableArbeitshilfen_historie = CType(MyBase.Tables("Arbeitshilfen_historie"),Arbeitshilfen_historieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArbeitshilfen_historie) Is Nothing) Then
                Me.tableArbeitshilfen_historie.InitVars
            End If
        End If
        Me.tableView_IxleRen = CType(MyBase.Tables("View_IxleRen"),View_IxleRenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_IxleRen) Is Nothing) Then
                Me.tableView_IxleRen.InitVars
            End If
        End If
        Me.tableView_IxleRen_Alle = CType(MyBase.Tables("View_IxleRen_Alle"),View_IxleRen_AlleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_IxleRen_Alle) Is Nothing) Then
                Me.tableView_IxleRen_Alle.InitVars
            End If
        End If
        Me.tableView_Dashboard_Bearbeitungsstand = CType(MyBase.Tables("View_Dashboard_Bearbeitungsstand"),View_Dashboard_BearbeitungsstandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Dashboard_Bearbeitungsstand) Is Nothing) Then
                Me.tableView_Dashboard_Bearbeitungsstand.InitVars
            End If
        End If
        Me.tableView_Dashboard_Beabeitungsstand_Chart = CType(MyBase.Tables("View_Dashboard_Beabeitungsstand_Chart"),View_Dashboard_Beabeitungsstand_ChartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Dashboard_Beabeitungsstand_Chart) Is Nothing) Then
                Me.tableView_Dashboard_Beabeitungsstand_Chart.InitVars
            End If
        End If
        Me.tableView_IxleRen_Individuel = CType(MyBase.Tables("View_IxleRen_Individuel"),View_IxleRen_IndividuelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_IxleRen_Individuel) Is Nothing) Then
                Me.tableView_IxleRen_Individuel.InitVars
            End If
        End If
        Me.tableView_GARRIBEX_Individuelle_Dateien = CType(MyBase.Tables("View_GARRIBEX_Individuelle_Dateien"),View_GARRIBEX_Individuelle_DateienDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_GARRIBEX_Individuelle_Dateien) Is Nothing) Then
                Me.tableView_GARRIBEX_Individuelle_Dateien.InitVars
            End If
        End If
        Me.tableTreeViewIxleRenAnlageA = CType(MyBase.Tables("TreeViewIxleRenAnlageA"),TreeViewIxleRenAnlageADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeViewIxleRenAnlageA) Is Nothing) Then
                Me.tableTreeViewIxleRenAnlageA.InitVars
            End If
        End If
        Me.tableTreeViewIxleRenAnlageB = CType(MyBase.Tables("TreeViewIxleRenAnlageB"),TreeViewIxleRenAnlageBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeViewIxleRenAnlageB) Is Nothing) Then
                Me.tableTreeViewIxleRenAnlageB.InitVars
            End If
        End If
        Me.tableView_Treeview = CType(MyBase.Tables("View_Treeview"),View_TreeviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Treeview) Is Nothing) Then
                Me.tableView_Treeview.InitVars
            End If
        End If
        Me.tableView_ArbeitshilfenUser = CType(MyBase.Tables("View_ArbeitshilfenUser"),View_ArbeitshilfenUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_ArbeitshilfenUser) Is Nothing) Then
                Me.tableView_ArbeitshilfenUser.InitVars
            End If
        End If
        Me.tableBenutzer = CType(MyBase.Tables("Benutzer"),BenutzerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBenutzer) Is Nothing) Then
                Me.tableBenutzer.InitVars
            End If
        End If
        Me.tableUserProfile = CType(MyBase.Tables("UserProfile"),UserProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserProfile) Is Nothing) Then
                Me.tableUserProfile.InitVars
            End If
        End If
        Me.tableAnrede = CType(MyBase.Tables("Anrede"),AnredeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnrede) Is Nothing) Then
                Me.tableAnrede.InitVars
            End If
        End If
        Me.tableArbeitshilfen_Ablage = CType(MyBase.Tables("Arbeitshilfen_Ablage"),Arbeitshilfen_AblageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArbeitshilfen_Ablage) Is Nothing) Then
                Me.tableArbeitshilfen_Ablage.InitVars
            End If
        End If
        Me.tableTreeView = CType(MyBase.Tables("TreeView"),TreeViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeView) Is Nothing) Then
                Me.tableTreeView.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "IXLERENDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/IXLERENDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTreeViewIxleRen = New TreeViewIxleRenDataTable()
        MyBase.Tables.Add(Me.tableTreeViewIxleRen)
        Me.tableView_TreeviewArbeitsplatz = New View_TreeviewArbeitsplatzDataTable()
        MyBase.Tables.Add(Me.tableView_TreeviewArbeitsplatz)
        Me.tableArbeitshilfen = New ArbeitshilfenDataTable()
        MyBase.Tables.Add(Me.tableArbeitshilfen)
        Me.tableArbeitshilfen_historie = New Arbeitshilfen_historieDataTable()
        MyBase.Tables.Add(Me.tableArbeitshilfen_historie)
        Me.tableView_IxleRen = New View_IxleRenDataTable()
        MyBase.Tables.Add(Me.tableView_IxleRen)
        Me.tableView_IxleRen_Alle = New View_IxleRen_AlleDataTable()
        MyBase.Tables.Add(Me.tableView_IxleRen_Alle)
        Me.tableView_Dashboard_Bearbeitungsstand = New View_Dashboard_BearbeitungsstandDataTable()
        MyBase.Tables.Add(Me.tableView_Dashboard_Bearbeitungsstand)
        Me.tableView_Dashboard_Beabeitungsstand_Chart = New View_Dashboard_Beabeitungsstand_ChartDataTable()
        MyBase.Tables.Add(Me.tableView_Dashboard_Beabeitungsstand_Chart)
        Me.tableView_IxleRen_Individuel = New View_IxleRen_IndividuelDataTable()
        MyBase.Tables.Add(Me.tableView_IxleRen_Individuel)
        Me.tableView_GARRIBEX_Individuelle_Dateien = New View_GARRIBEX_Individuelle_DateienDataTable()
        MyBase.Tables.Add(Me.tableView_GARRIBEX_Individuelle_Dateien)
        Me.tableTreeViewIxleRenAnlageA = New TreeViewIxleRenAnlageADataTable()
        MyBase.Tables.Add(Me.tableTreeViewIxleRenAnlageA)
        Me.tableTreeViewIxleRenAnlageB = New TreeViewIxleRenAnlageBDataTable()
        MyBase.Tables.Add(Me.tableTreeViewIxleRenAnlageB)
        Me.tableView_Treeview = New View_TreeviewDataTable()
        MyBase.Tables.Add(Me.tableView_Treeview)
        Me.tableView_ArbeitshilfenUser = New View_ArbeitshilfenUserDataTable()
        MyBase.Tables.Add(Me.tableView_ArbeitshilfenUser)
        Me.tableBenutzer = New BenutzerDataTable()
        MyBase.Tables.Add(Me.tableBenutzer)
        Me.tableUserProfile = New UserProfileDataTable()
        MyBase.Tables.Add(Me.tableUserProfile)
        Me.tableAnrede = New AnredeDataTable()
        MyBase.Tables.Add(Me.tableAnrede)
        Me.tableArbeitshilfen_Ablage = New Arbeitshilfen_AblageDataTable()
        MyBase.Tables.Add(Me.tableArbeitshilfen_Ablage)
        Me.tableTreeView = New TreeViewDataTable()
        MyBase.Tables.Add(Me.tableTreeView)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTreeViewIxleRen() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_TreeviewArbeitsplatz() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArbeitshilfen() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArbeitshilfen_historie() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_IxleRen() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_IxleRen_Alle() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_Dashboard_Bearbeitungsstand() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_Dashboard_Beabeitungsstand_Chart() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_IxleRen_Individuel() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_GARRIBEX_Individuelle_Dateien() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTreeViewIxleRenAnlageA() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTreeViewIxleRenAnlageB() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_Treeview() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeView_ArbeitshilfenUser() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBenutzer() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUserProfile() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAnrede() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeArbeitshilfen_Ablage() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTreeView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As IXLERENDataSet = New IXLERENDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        'Simplified: the dataset schema is added once per target namespace.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If (xs.Contains(dsSchema.TargetNamespace) = false) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

End Class
