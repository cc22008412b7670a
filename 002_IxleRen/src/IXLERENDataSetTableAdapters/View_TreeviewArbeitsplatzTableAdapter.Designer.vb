Option Strict Off
Option Explicit On

Namespace IXLERENDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class View_TreeviewArbeitsplatzTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "View_TreeviewArbeitsplatz"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Prozess", "Prozess")
            tableMapping.ColumnMappings.Add("Anzeigename", "Anzeigename")
            tableMapping.ColumnMappings.Add("Art", "Art")
            tableMapping.ColumnMappings.Add("Dateiname", "Dateiname")
            tableMapping.ColumnMappings.Add("Index", "Index")
            tableMapping.ColumnMappings.Add("Endung", "Endung")
            tableMapping.ColumnMappings.Add("Eingespielt", "Eingespielt")
            tableMapping.ColumnMappings.Add("VersionUp", "VersionUp")
            tableMapping.ColumnMappings.Add("VersionLo", "VersionLo")
            tableMapping.ColumnMappings.Add("Kommentar", "Kommentar")
            tableMapping.ColumnMappings.Add("Erstellt am", "Erstellt am")
            tableMapping.ColumnMappings.Add("Erstellt von", "Erstellt von")
            tableMapping.ColumnMappings.Add("letzteAenderung am", "letzteAenderung am")
            tableMapping.ColumnMappings.Add("letzteAenderung von", "letzteAenderung von")
            tableMapping.ColumnMappings.Add("Wiederaufnahme am", "Wiederaufnahme am")
            tableMapping.ColumnMappings.Add("Wiederaufnahme von", "Wiederaufnahme von")
            tableMapping.ColumnMappings.Add("Kontrolle am", "Kontrolle am")
            tableMapping.ColumnMappings.Add("Kontrolle von", "Kontrolle von")
            tableMapping.ColumnMappings.Add("aktiv", "aktiv")
            tableMapping.ColumnMappings.Add("gesperrt", "gesperrt")
            tableMapping.ColumnMappings.Add("gesperrtVon", "gesperrtVon")
            tableMapping.ColumnMappings.Add("gesperrtAm", "gesperrtAm")
            tableMapping.ColumnMappings.Add("inPapierkorb", "inPapierkorb")
            tableMapping.ColumnMappings.Add("istFreigegeben", "istFreigegeben")
            tableMapping.ColumnMappings.Add("ParentIDRef", "ParentIDRef")
            tableMapping.ColumnMappings.Add("ID_Orginal", "ID_Orginal")
            tableMapping.ColumnMappings.Add("ID_Edit", "ID_Edit")
            tableMapping.ColumnMappings.Add("Sortierung", "Sortierung")
            tableMapping.ColumnMappings.Add("InhaltSuche", "InhaltSuche")
            tableMapping.ColumnMappings.Add("einheit_ID", "einheit_ID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxleRen.My.MySettings.Default.IXLEREN_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Prozess, ID, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, Ve"& _ 
                "rsionUp, VersionLo, Kommentar, [Erstellt am], [Erstellt von], [letzteAenderung a"& _ 
                "m], [letzteAenderung von], [Wiederaufnahme am], [Wiederaufnahme von], [Kontrolle"& _ 
                " am], [Kontrolle von], aktiv, gesperrt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben, ParentIDRef, ID_Orginal, I"& _ 
                "D_Edit, Sortierung, InhaltSuche, einheit_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   Arbeitshilfen AS b"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ID_Edit = 0) AND einheit_ID = @2 AND (ParentIDRef IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 (SELECT treeviewDateie"& _ 
                "nAH_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 FROM    UserArbeitshilfen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 WHERE (benutzer_id ="& _ 
                " @1))) AND (ID_Orginal IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 (SELECT AH_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 FROM    UserBearbeiter"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 WHERE (Benutz"& _ 
                "er_ID = @1)))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Sortierung"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "einheit_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Prozess, ID, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, Ve"& _ 
                "rsionUp, VersionLo, Kommentar, [Erstellt am], [Erstellt von], [letzteAenderung a"& _ 
                "m], [letzteAenderung von], [Wiederaufnahme am], [Wiederaufnahme von], [Kontrolle"& _ 
                " am], [Kontrolle von], aktiv, gesperrt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben, ParentIDRef, ID_Orginal, I"& _ 
                "D_Edit, Sortierung, InhaltSuche, einheit_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   Arbeitshilfen AS b"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ID_Edit = 0) AND einheit_ID = @1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER"& _ 
                " BY Sortierung"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "einheit_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Anzeigename, Art, Dateiname, Eingespielt, Endung, [Erstellt am], [Erstellt"& _ 
                " von], ID, ID_Edit, ID_Orginal, [Index], InhaltSuche, Kommentar, [Kontrolle am],"& _ 
                " [Kontrolle von], ParentIDRef, Prozess, Sortierung, VersionLo, VersionUp, [Wieder"& _ 
                "aufnahme am], [Wiederaufnahme von], aktiv, einheit_ID, gesperrt, gesperrtAm, ges"& _ 
                "perrtVon, inPapierkorb, istFreigegeben, [letzteAenderung am], [letzteAenderung v"& _ 
                "on],Einheit_ID FROM Arbeitshilfen WHERE (ID_Edit = 0) AND Einheit_ID = @2 AND (ID"& _ 
                "_Orginal IN (SELECT AH_ID FROM UserBearbeiter WHERE (Benutzer_ID = @1))) ORDER B"& _ 
                "Y Sortierung"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "einheit_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Anzeigename, Art, Dateiname, Eingespielt, Endung, [Erstellt am], [Erstellt"& _ 
                " von], ID, ID_Edit, ID_Orginal, [Index], InhaltSuche, Kommentar, [Kontrolle am],"& _ 
                " [Kontrolle von], ParentIDRef, Prozess, Sortierung, VersionLo, VersionUp, [Wieder"& _ 
                "aufnahme am], [Wiederaufnahme von], aktiv, einheit_ID, gesperrt, gesperrtAm, ges"& _ 
                "perrtVon, inPapierkorb, istFreigegeben, [letzteAenderung am], [letzteAenderung v"& _ 
                "on] FROM Arbeitshilfen WHERE (ID_Edit = 0) AND (istFreigegeben = 1) AND Einheit_"& _ 
                "ID = @2 AND ([Kontrolle am] IS NULL) AND (ID_Orginal IN (SELECT AH_ID FROM UserK"& _ 
                "ontrolle WHERE (Benutzer_ID = @1))) ORDER BY Sortierung"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "einheit_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "  SELECT a.Titel AS Prozess, b.ID, b.Daten, b.Anzeigename, b.Art, b.Dateiname, b"& _ 
                ".[Index], b.Endung, b.Eingespielt, b.VersionUp, b.VersionLo, b.Kommentar, b.[Ers"& _ 
                "tellt am], b.[Erstellt von], b.[letzteAenderung am], b.[letzteAenderung von], b."& _ 
                "[Wiederaufnahme am], b.[Wiederaufnahme von], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             b.[Kontrolle am], b.[Kontrolle von], b.aktiv, b.gesperrt, b.gesperrtVon, b.g"& _ 
                "esperrtAm, b.inPapierkorb, b.istFreigegeben,b.ParentIDRef,b.ID_Orginal,b.ID_EDIT"& _ 
                ",b.Sortierung"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(9)&Global.Microsoft.VisualBasic.ChrW(9)&" FROM   dbo.TreeView AS a CROSS JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             dbo.Arbeitshilfen AS b"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"W"& _ 
                "HERE b.ID_EDIT = 0 and Einheit_ID = @2 AND (a.Titel LIKE LEFT(b.Anzeigename, CHA"& _ 
                "RINDEX('.', b.Anzeigename)) + ' %' and id_Orginal in (select AH_ID from UserBear"& _ 
                "beiter where Benutzer_id= @1) and ([Wiederaufnahme am] < getdate() )) order by b."& _ 
                "Sortierung"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "einheit_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable, ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            Dim dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = New IXLERENDataSet.View_TreeviewArbeitsplatzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAlleEinheit(ByVal dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable, ByVal _1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal _1 As Global.System.Nullable(Of Integer)) As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = New IXLERENDataSet.View_TreeviewArbeitsplatzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBearbeiter(ByVal dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable, ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByBearbeiter(ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            Dim dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = New IXLERENDataSet.View_TreeviewArbeitsplatzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUserKontrolle(ByVal dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable, ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUserKontrolle(ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            Dim dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = New IXLERENDataSet.View_TreeviewArbeitsplatzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByWiederaufnahme(ByVal dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable, ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByWiederaufnahme(ByVal _2 As Global.System.Nullable(Of Integer), ByVal _1 As Integer) As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_1,Integer)
            Dim dataTable As IXLERENDataSet.View_TreeviewArbeitsplatzDataTable = New IXLERENDataSet.View_TreeviewArbeitsplatzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
