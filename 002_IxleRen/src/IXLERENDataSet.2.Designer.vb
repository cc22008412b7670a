Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_TreeviewArbeitsplatzDataTable
        Inherits Global.System.Data.TypedTableBase(Of View_TreeviewArbeitsplatzRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_TreeviewArbeitsplatzRowDeleting As View_TreeviewArbeitsplatzRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_TreeviewArbeitsplatzRowDeleted As View_TreeviewArbeitsplatzRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddView_TreeviewArbeitsplatzRow(ByVal row As View_TreeviewArbeitsplatzRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddView_TreeviewArbeitsplatzRow(ByVal ID As Integer, ByVal Prozess As String, ByVal Anzeigename As String, ByVal Art As Integer, ByVal Dateiname As String, ByVal Index As String, ByVal Endung As String, ByVal Eingespielt As Date, ByVal VersionUp As Integer, ByVal VersionLo As Integer, ByVal Kommentar As String, ByVal Erstellt_am As Date, ByVal Erstellt_von As String, ByVal letzteAenderung_am As Date, ByVal letzteAenderung_von As String, ByVal Wiederaufnahme_am As Date, ByVal Wiederaufnahme_von As String, ByVal Kontrolle_am As Date, ByVal Kontrolle_von As String, ByVal aktiv As Date, ByVal gesperrt As Boolean, ByVal gesperrtVon As String, ByVal gesperrtAm As Date, ByVal inPapierkorb As Boolean, ByVal istFreigegeben As Boolean, ByVal ParentIDRef As Integer, ByVal ID_Orginal As Integer, ByVal ID_Edit As Integer, ByVal Sortierung As String, ByVal InhaltSuche As String, ByVal einheit_ID As Integer) As View_TreeviewArbeitsplatzRow
            Dim rowView_TreeviewArbeitsplatzRow As View_TreeviewArbeitsplatzRow = CType(Me.NewRow,View_TreeviewArbeitsplatzRow)
            Dim columnValuesArray() As Object = New Object() {ID, Prozess, Anzeigename, Art, Dateiname, Index, Endung, Eingespielt, VersionUp, VersionLo, Kommentar, Erstellt_am, Erstellt_von, letzteAenderung_am, letzteAenderung_von, Wiederaufnahme_am, Wiederaufnahme_von, Kontrolle_am, Kontrolle_von, aktiv, gesperrt, gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben, ParentIDRef, ID_Orginal, ID_Edit, Sortierung, InhaltSuche, einheit_ID}
            rowView_TreeviewArbeitsplatzRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_TreeviewArbeitsplatzRow)
            Return rowView_TreeviewArbeitsplatzRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As View_TreeviewArbeitsplatzRow
            Return CType(Me.Rows.Find(New Object() {ID}),View_TreeviewArbeitsplatzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_TreeviewArbeitsplatzDataTable = CType(MyBase.Clone,View_TreeviewArbeitsplatzDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_TreeviewArbeitsplatzDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProzess = MyBase.Columns("Prozess")
            Me.columnAnzeigename = MyBase.Columns("Anzeigename")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnDateiname = MyBase.Columns("Dateiname")
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnEndung = MyBase.Columns("Endung")
            Me.columnEingespielt = MyBase.Columns("Eingespielt")
            Me.columnVersionUp = MyBase.Columns("VersionUp")
            Me.columnVersionLo = MyBase.Columns("VersionLo")
            Me.columnKommentar = MyBase.Columns("Kommentar")
            Me.columnErstellt_am = MyBase.Columns("Erstellt am")
            Me.columnErstellt_von = MyBase.Columns("Erstellt von")
            Me.columnletzteAenderung_am = MyBase.Columns("letzteAenderung am")
            Me.columnletzteAenderung_von = MyBase.Columns("letzteAenderung von")
            Me.columnWiederaufnahme_am = MyBase.Columns("Wiederaufnahme am")
            Me.columnWiederaufnahme_von = MyBase.Columns("Wiederaufnahme von")
            Me.columnKontrolle_am = MyBase.Columns("Kontrolle am")
            Me.columnKontrolle_von = MyBase.Columns("Kontrolle von")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columngesperrt = MyBase.Columns("gesperrt")
            Me.columngesperrtVon = MyBase.Columns("gesperrtVon")
            Me.columngesperrtAm = MyBase.Columns("gesperrtAm")
            Me.columninPapierkorb = MyBase.Columns("inPapierkorb")
            Me.columnistFreigegeben = MyBase.Columns("istFreigegeben")
            Me.columnParentIDRef = MyBase.Columns("ParentIDRef")
            Me.columnID_Orginal = MyBase.Columns("ID_Orginal")
            Me.columnID_Edit = MyBase.Columns("ID_Edit")
            Me.columnSortierung = MyBase.Columns("Sortierung")
            Me.columnInhaltSuche = MyBase.Columns("InhaltSuche")
            Me.columneinheit_ID = MyBase.Columns("einheit_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProzess = New Global.System.Data.DataColumn("Prozess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProzess)
            Me.columnAnzeigename = New Global.System.Data.DataColumn("Anzeigename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzeigename)
            Me.columnArt = New Global.System.Data.DataColumn("Art", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt)
            Me.columnDateiname = New Global.System.Data.DataColumn("Dateiname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateiname)
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnEndung = New Global.System.Data.DataColumn("Endung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndung)
            Me.columnEingespielt = New Global.System.Data.DataColumn("Eingespielt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEingespielt)
            Me.columnVersionUp = New Global.System.Data.DataColumn("VersionUp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionUp)
            Me.columnVersionLo = New Global.System.Data.DataColumn("VersionLo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionLo)
            Me.columnKommentar = New Global.System.Data.DataColumn("Kommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar)
            Me.columnErstellt_am = New Global.System.Data.DataColumn("Erstellt am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstellt_am)
            Me.columnErstellt_von = New Global.System.Data.DataColumn("Erstellt von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstellt_von)
            Me.columnletzteAenderung_am = New Global.System.Data.DataColumn("letzteAenderung am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzteAenderung_am)
            Me.columnletzteAenderung_von = New Global.System.Data.DataColumn("letzteAenderung von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzteAenderung_von)
            Me.columnWiederaufnahme_am = New Global.System.Data.DataColumn("Wiederaufnahme am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_am)
            Me.columnWiederaufnahme_von = New Global.System.Data.DataColumn("Wiederaufnahme von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_von)
            Me.columnKontrolle_am = New Global.System.Data.DataColumn("Kontrolle am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_am)
            Me.columnKontrolle_von = New Global.System.Data.DataColumn("Kontrolle von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_von)
            Me.columnaktiv = New Global.System.Data.DataColumn("aktiv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columngesperrt = New Global.System.Data.DataColumn("gesperrt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrt)
            Me.columngesperrtVon = New Global.System.Data.DataColumn("gesperrtVon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrtVon)
            Me.columngesperrtAm = New Global.System.Data.DataColumn("gesperrtAm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrtAm)
            Me.columninPapierkorb = New Global.System.Data.DataColumn("inPapierkorb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninPapierkorb)
            Me.columnistFreigegeben = New Global.System.Data.DataColumn("istFreigegeben", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistFreigegeben)
            Me.columnParentIDRef = New Global.System.Data.DataColumn("ParentIDRef", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentIDRef)
            Me.columnID_Orginal = New Global.System.Data.DataColumn("ID_Orginal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Orginal)
            Me.columnID_Edit = New Global.System.Data.DataColumn("ID_Edit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Edit)
            Me.columnSortierung = New Global.System.Data.DataColumn("Sortierung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortierung)
            Me.columnInhaltSuche = New Global.System.Data.DataColumn("InhaltSuche", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInhaltSuche)
            Me.columneinheit_ID = New Global.System.Data.DataColumn("einheit_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnProzess.MaxLength = 2147483647
            Me.columnAnzeigename.MaxLength = 2147483647
            Me.columnDateiname.MaxLength = 218
            Me.columnIndex.MaxLength = 50
            Me.columnEndung.MaxLength = 50
            Me.columnKommentar.MaxLength = 2147483647
            Me.columnErstellt_von.MaxLength = 2147483647
            Me.columnletzteAenderung_von.MaxLength = 2147483647
            Me.columnWiederaufnahme_von.MaxLength = 2147483647
            Me.columnKontrolle_von.MaxLength = 2147483647
            Me.columngesperrt.AllowDBNull = false
            Me.columngesperrtVon.MaxLength = 50
            Me.columnSortierung.MaxLength = 255
            Me.columnInhaltSuche.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewView_TreeviewArbeitsplatzRow() As View_TreeviewArbeitsplatzRow
            Return CType(Me.NewRow,View_TreeviewArbeitsplatzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_TreeviewArbeitsplatzRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_TreeviewArbeitsplatzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.View_TreeviewArbeitsplatzRowChangedEvent) Is Nothing) Then
                RaiseEvent View_TreeviewArbeitsplatzRowChanged(Me, New View_TreeviewArbeitsplatzRowChangeEvent(CType(e.Row,View_TreeviewArbeitsplatzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.View_TreeviewArbeitsplatzRowChangingEvent) Is Nothing) Then
                RaiseEvent View_TreeviewArbeitsplatzRowChanging(Me, New View_TreeviewArbeitsplatzRowChangeEvent(CType(e.Row,View_TreeviewArbeitsplatzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.View_TreeviewArbeitsplatzRowDeletedEvent) Is Nothing) Then
                RaiseEvent View_TreeviewArbeitsplatzRowDeleted(Me, New View_TreeviewArbeitsplatzRowChangeEvent(CType(e.Row,View_TreeviewArbeitsplatzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.View_TreeviewArbeitsplatzRowDeletingEvent) Is Nothing) Then
                RaiseEvent View_TreeviewArbeitsplatzRowDeleting(Me, New View_TreeviewArbeitsplatzRowChangeEvent(CType(e.Row,View_TreeviewArbeitsplatzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveView_TreeviewArbeitsplatzRow(ByVal row As View_TreeviewArbeitsplatzRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IXLERENDataSet = New IXLERENDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "View_TreeviewArbeitsplatzDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private columnID As Global.System.Data.DataColumn

        Private columnProzess As Global.System.Data.DataColumn

        Private columnAnzeigename As Global.System.Data.DataColumn

        Private columnArt As Global.System.Data.DataColumn

        Private columnDateiname As Global.System.Data.DataColumn

        Private columnIndex As Global.System.Data.DataColumn

        Private columnEndung As Global.System.Data.DataColumn

        Private columnEingespielt As Global.System.Data.DataColumn

        Private columnVersionUp As Global.System.Data.DataColumn

        Private columnVersionLo As Global.System.Data.DataColumn

        Private columnKommentar As Global.System.Data.DataColumn

        Private columnErstellt_am As Global.System.Data.DataColumn

        Private columnErstellt_von As Global.System.Data.DataColumn

        Private columnletzteAenderung_am As Global.System.Data.DataColumn

        Private columnletzteAenderung_von As Global.System.Data.DataColumn

        Private columnWiederaufnahme_am As Global.System.Data.DataColumn

        Private columnWiederaufnahme_von As Global.System.Data.DataColumn

        Private columnKontrolle_am As Global.System.Data.DataColumn

        Private columnKontrolle_von As Global.System.Data.DataColumn

        Private columnaktiv As Global.System.Data.DataColumn

        Private columngesperrt As Global.System.Data.DataColumn

        Private columngesperrtVon As Global.System.Data.DataColumn

        Private columngesperrtAm As Global.System.Data.DataColumn

        Private columninPapierkorb As Global.System.Data.DataColumn

        Private columnistFreigegeben As Global.System.Data.DataColumn

        Private columnParentIDRef As Global.System.Data.DataColumn

        Private columnID_Orginal As Global.System.Data.DataColumn

        Private columnID_Edit As Global.System.Data.DataColumn

        Private columnSortierung As Global.System.Data.DataColumn

        Private columnInhaltSuche As Global.System.Data.DataColumn

        Private columneinheit_ID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_TreeviewArbeitsplatz"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProzessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProzess
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnzeigenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzeigename
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateinameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateiname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EndungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EingespieltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEingespielt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VersionUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionUp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VersionLoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionLo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Erstellt_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErstellt_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Erstellt_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErstellt_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property letzteAenderung_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzteAenderung_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property letzteAenderung_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzteAenderung_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Wiederaufnahme_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiederaufnahme_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Wiederaufnahme_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiederaufnahme_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Kontrolle_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolle_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Kontrolle_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolle_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property aktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaktiv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtVonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrtVon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtAmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrtAm
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property inPapierkorbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninPapierkorb
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property istFreigegebenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistFreigegeben
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParentIDRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentIDRef
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ID_OrginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Orginal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ID_EditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Edit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SortierungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortierung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InhaltSucheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInhaltSuche
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property einheit_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_TreeviewArbeitsplatzRow
            Get
                Return CType(Me.Rows(index),View_TreeviewArbeitsplatzRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_TreeviewArbeitsplatzRowChanging As View_TreeviewArbeitsplatzRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_TreeviewArbeitsplatzRowChanged As View_TreeviewArbeitsplatzRowChangeEventHandler

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArbeitshilfenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArbeitshilfenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDaten As Global.System.Data.DataColumn
        
        Private columnDateiname As Global.System.Data.DataColumn
        
        Private columnIndex As Global.System.Data.DataColumn
        
        Private columnEndung As Global.System.Data.DataColumn
        
        Private columnEingespielt As Global.System.Data.DataColumn
        
        Private columnVersionUp As Global.System.Data.DataColumn
        
        Private columnVersionLo As Global.System.Data.DataColumn
        
        Private columnKommentar As Global.System.Data.DataColumn
        
        Private columnErstellt_am As Global.System.Data.DataColumn
        
        Private columnErstellt_von As Global.System.Data.DataColumn
        
        Private columnletzteAenderung_am As Global.System.Data.DataColumn
        
        Private columnletzteAenderung_von As Global.System.Data.DataColumn
        
        Private columnWiederaufnahme_am As Global.System.Data.DataColumn
        
        Private columnWiederaufnahme_von As Global.System.Data.DataColumn
        
        Private columnKontrolle_am As Global.System.Data.DataColumn
        
        Private columnKontrolle_von As Global.System.Data.DataColumn
        
        Private columnaktiv As Global.System.Data.DataColumn
        
        Private columngesperrt As Global.System.Data.DataColumn
        
        Private columngesperrtVon As Global.System.Data.DataColumn
        
        Private columngesperrtAm As Global.System.Data.DataColumn
        
        Private columninPapierkorb As Global.System.Data.DataColumn
        
        Private columnAnzeigename As Global.System.Data.DataColumn
        
        Private columnArt As Global.System.Data.DataColumn
        
        Private columnistFreigegeben As Global.System.Data.DataColumn
        
        Private columnID_Orginal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Arbeitshilfen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateinameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateiname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EndungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EingespieltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEingespielt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VersionUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VersionLoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionLo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Erstellt_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErstellt_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Erstellt_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErstellt_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property letzteAenderung_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzteAenderung_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property letzteAenderung_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzteAenderung_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Wiederaufnahme_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiederaufnahme_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Wiederaufnahme_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiederaufnahme_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Kontrolle_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolle_am
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Kontrolle_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolle_von
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property aktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaktiv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtVonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrtVon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property gesperrtAmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesperrtAm
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property inPapierkorbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninPapierkorb
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnzeigenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzeigename
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property istFreigegebenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistFreigegeben
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ID_OrginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Orginal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArbeitshilfenRow
            Get
                Return CType(Me.Rows(index),ArbeitshilfenRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArbeitshilfenRowChanging As ArbeitshilfenRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArbeitshilfenRowChanged As ArbeitshilfenRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArbeitshilfenRowDeleting As ArbeitshilfenRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArbeitshilfenRowDeleted As ArbeitshilfenRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddArbeitshilfenRow(ByVal row As ArbeitshilfenRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddArbeitshilfenRow(ByVal Daten() As Byte, ByVal Dateiname As String, ByVal Index As String, ByVal Endung As String, ByVal Eingespielt As Date, ByVal VersionUp As Integer, ByVal VersionLo As Integer, ByVal Kommentar As String, ByVal Erstellt_am As Date, ByVal Erstellt_von As String, ByVal letzteAenderung_am As Date, ByVal letzteAenderung_von As String, ByVal Wiederaufnahme_am As Date, ByVal Wiederaufnahme_von As String, ByVal Kontrolle_am As Date, ByVal Kontrolle_von As String, ByVal aktiv As Date, ByVal gesperrt As Boolean, ByVal gesperrtVon As String, ByVal gesperrtAm As Date, ByVal inPapierkorb As Boolean, ByVal Anzeigename As String, ByVal Art As Integer, ByVal istFreigegeben As Boolean, ByVal ID_Orginal As Integer) As ArbeitshilfenRow
            Dim rowArbeitshilfenRow As ArbeitshilfenRow = CType(Me.NewRow,ArbeitshilfenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Daten, Dateiname, Index, Endung, Eingespielt, VersionUp, VersionLo, Kommentar, Erstellt_am, Erstellt_von, letzteAenderung_am, letzteAenderung_von, Wiederaufnahme_am, Wiederaufnahme_von, Kontrolle_am, Kontrolle_von, aktiv, gesperrt, gesperrtVon, gesperrtAm, inPapierkorb, Anzeigename, Art, istFreigegeben, ID_Orginal}
            rowArbeitshilfenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArbeitshilfenRow)
            Return rowArbeitshilfenRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ArbeitshilfenRow
            Return CType(Me.Rows.Find(New Object() {ID}),ArbeitshilfenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArbeitshilfenDataTable = CType(MyBase.Clone,ArbeitshilfenDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArbeitshilfenDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDaten = MyBase.Columns("Daten")
            Me.columnDateiname = MyBase.Columns("Dateiname")
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnEndung = MyBase.Columns("Endung")
            Me.columnEingespielt = MyBase.Columns("Eingespielt")
            Me.columnVersionUp = MyBase.Columns("VersionUp")
            Me.columnVersionLo = MyBase.Columns("VersionLo")
            Me.columnKommentar = MyBase.Columns("Kommentar")
            Me.columnErstellt_am = MyBase.Columns("Erstellt am")
            Me.columnErstellt_von = MyBase.Columns("Erstellt von")
            Me.columnletzteAenderung_am = MyBase.Columns("letzteAenderung am")
            Me.columnletzteAenderung_von = MyBase.Columns("letzteAenderung von")
            Me.columnWiederaufnahme_am = MyBase.Columns("Wiederaufnahme am")
            Me.columnWiederaufnahme_von = MyBase.Columns("Wiederaufnahme von")
            Me.columnKontrolle_am = MyBase.Columns("Kontrolle am")
            Me.columnKontrolle_von = MyBase.Columns("Kontrolle von")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columngesperrt = MyBase.Columns("gesperrt")
            Me.columngesperrtVon = MyBase.Columns("gesperrtVon")
            Me.columngesperrtAm = MyBase.Columns("gesperrtAm")
            Me.columninPapierkorb = MyBase.Columns("inPapierkorb")
            Me.columnAnzeigename = MyBase.Columns("Anzeigename")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnistFreigegeben = MyBase.Columns("istFreigegeben")
            Me.columnID_Orginal = MyBase.Columns("ID_Orginal")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDaten = New Global.System.Data.DataColumn("Daten", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaten)
            Me.columnDateiname = New Global.System.Data.DataColumn("Dateiname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateiname)
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnEndung = New Global.System.Data.DataColumn("Endung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndung)
            Me.columnEingespielt = New Global.System.Data.DataColumn("Eingespielt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEingespielt)
            Me.columnVersionUp = New Global.System.Data.DataColumn("VersionUp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionUp)
            Me.columnVersionLo = New Global.System.Data.DataColumn("VersionLo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionLo)
            Me.columnKommentar = New Global.System.Data.DataColumn("Kommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar)
            Me.columnErstellt_am = New Global.System.Data.DataColumn("Erstellt am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstellt_am)
            Me.columnErstellt_von = New Global.System.Data.DataColumn("Erstellt von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstellt_von)
            Me.columnletzteAenderung_am = New Global.System.Data.DataColumn("letzteAenderung am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzteAenderung_am)
            Me.columnletzteAenderung_von = New Global.System.Data.DataColumn("letzteAenderung von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnletzteAenderung_von)
            Me.columnWiederaufnahme_am = New Global.System.Data.DataColumn("Wiederaufnahme am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_am)
            Me.columnWiederaufnahme_von = New Global.System.Data.DataColumn("Wiederaufnahme von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_von)
            Me.columnKontrolle_am = New Global.System.Data.DataColumn("Kontrolle am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_am)
            Me.columnKontrolle_von = New Global.System.Data.DataColumn("Kontrolle von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_von)
            Me.columnaktiv = New Global.System.Data.DataColumn("aktiv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columngesperrt = New Global.System.Data.DataColumn("gesperrt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrt)
            Me.columngesperrtVon = New Global.System.Data.DataColumn("gesperrtVon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrtVon)
            Me.columngesperrtAm = New Global.System.Data.DataColumn("gesperrtAm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesperrtAm)
            Me.columninPapierkorb = New Global.System.Data.DataColumn("inPapierkorb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninPapierkorb)
            Me.columnAnzeigename = New Global.System.Data.DataColumn("Anzeigename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzeigename)
            Me.columnArt = New Global.System.Data.DataColumn("Art", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt)
            Me.columnistFreigegeben = New Global.System.Data.DataColumn("istFreigegeben", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistFreigegeben)
            Me.columnID_Orginal = New Global.System.Data.DataColumn("ID_Orginal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Orginal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnDateiname.MaxLength = 218
            Me.columnIndex.MaxLength = 50
            Me.columnEndung.MaxLength = 50
            Me.columngesperrt.AllowDBNull = false
            Me.columngesperrtVon.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewArbeitshilfenRow() As ArbeitshilfenRow
            Return CType(Me.NewRow,ArbeitshilfenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArbeitshilfenRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArbeitshilfenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArbeitshilfenRowChangedEvent) Is Nothing) Then
                RaiseEvent ArbeitshilfenRowChanged(Me, New ArbeitshilfenRowChangeEvent(CType(e.Row,ArbeitshilfenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArbeitshilfenRowChangingEvent) Is Nothing) Then
                RaiseEvent ArbeitshilfenRowChanging(Me, New ArbeitshilfenRowChangeEvent(CType(e.Row,ArbeitshilfenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArbeitshilfenRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArbeitshilfenRowDeleted(Me, New ArbeitshilfenRowChangeEvent(CType(e.Row,ArbeitshilfenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArbeitshilfenRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArbeitshilfenRowDeleting(Me, New ArbeitshilfenRowChangeEvent(CType(e.Row,ArbeitshilfenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveArbeitshilfenRow(ByVal row As ArbeitshilfenRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IXLERENDataSet = New IXLERENDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ArbeitshilfenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            'Simplified: the dataset schema is added once per target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If (xs.Contains(dsSchema.TargetNamespace) = false) Then
                xs.Add(dsSchema)
            End If
            Return type
        End Function

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class View_TreeviewArbeitsplatzRow
        Inherits Global.System.Data.DataRow

        Private tableView_TreeviewArbeitsplatz As View_TreeviewArbeitsplatzDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_TreeviewArbeitsplatz = CType(Me.Table,View_TreeviewArbeitsplatzDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableView_TreeviewArbeitsplatz.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Prozess() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.ProzessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prozess in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.ProzessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anzeigename() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.AnzeigenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzeigename in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.AnzeigenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Art() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.ArtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.ArtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dateiname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.DateinameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dateiname in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.DateinameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Index() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.IndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Index in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Endung() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.EndungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Endung in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.EndungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Eingespielt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.EingespieltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Eingespielt in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.EingespieltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionUp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.VersionUpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionUp in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.VersionUpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionLo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.VersionLoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionLo in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.VersionLoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.KommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kommentar in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.KommentarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt am in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt von in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung am in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung von in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme von in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle von in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property aktiv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.aktivColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.aktivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrt() As Boolean
            Get
                Return CType(Me(Me.tableView_TreeviewArbeitsplatz.gesperrtColumn),Boolean)
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.gesperrtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtVon() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.gesperrtVonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtVon in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.gesperrtVonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtAm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.gesperrtAmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtAm in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.gesperrtAmColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property inPapierkorb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.inPapierkorbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte inPapierkorb in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.inPapierkorbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentIDRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.ParentIDRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentIDRef in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.ParentIDRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID_Orginal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.ID_OrginalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Orginal in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.ID_OrginalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID_Edit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.ID_EditColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Edit in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.ID_EditColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sortierung() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.SortierungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sortierung in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.SortierungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InhaltSuche() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.InhaltSucheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InhaltSuche in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.InhaltSucheColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property einheit_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_TreeviewArbeitsplatz.einheit_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte einheit_ID in Tabelle View_TreeviewArbeitsplatz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_TreeviewArbeitsplatz.einheit_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsProzessNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.ProzessColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetProzessNull()
            Me(Me.tableView_TreeviewArbeitsplatz.ProzessColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAnzeigenameNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.AnzeigenameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAnzeigenameNull()
            Me(Me.tableView_TreeviewArbeitsplatz.AnzeigenameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.ArtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArtNull()
            Me(Me.tableView_TreeviewArbeitsplatz.ArtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDateinameNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.DateinameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDateinameNull()
            Me(Me.tableView_TreeviewArbeitsplatz.DateinameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIndexNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.IndexColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIndexNull()
            Me(Me.tableView_TreeviewArbeitsplatz.IndexColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEndungNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.EndungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEndungNull()
            Me(Me.tableView_TreeviewArbeitsplatz.EndungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEingespieltNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.EingespieltColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEingespieltNull()
            Me(Me.tableView_TreeviewArbeitsplatz.EingespieltColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionUpNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.VersionUpColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionUpNull()
            Me(Me.tableView_TreeviewArbeitsplatz.VersionUpColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionLoNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.VersionLoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionLoNull()
            Me(Me.tableView_TreeviewArbeitsplatz.VersionLoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKommentarNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.KommentarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKommentarNull()
            Me(Me.tableView_TreeviewArbeitsplatz.KommentarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Erstellt_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Erstellt_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_vonNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Erstellt_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_amNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_amNull()
            Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_vonNull()
            Me(Me.tableView_TreeviewArbeitsplatz.letzteAenderung_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_vonNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Wiederaufnahme_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.Kontrolle_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_vonNull()
            Me(Me.tableView_TreeviewArbeitsplatz.Kontrolle_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.aktivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetaktivNull()
            Me(Me.tableView_TreeviewArbeitsplatz.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtVonNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.gesperrtVonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtVonNull()
            Me(Me.tableView_TreeviewArbeitsplatz.gesperrtVonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtAmNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.gesperrtAmColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtAmNull()
            Me(Me.tableView_TreeviewArbeitsplatz.gesperrtAmColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsinPapierkorbNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.inPapierkorbColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetinPapierkorbNull()
            Me(Me.tableView_TreeviewArbeitsplatz.inPapierkorbColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableView_TreeviewArbeitsplatz.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsParentIDRefNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.ParentIDRefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetParentIDRefNull()
            Me(Me.tableView_TreeviewArbeitsplatz.ParentIDRefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsID_OrginalNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.ID_OrginalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetID_OrginalNull()
            Me(Me.tableView_TreeviewArbeitsplatz.ID_OrginalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsID_EditNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.ID_EditColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetID_EditNull()
            Me(Me.tableView_TreeviewArbeitsplatz.ID_EditColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSortierungNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.SortierungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSortierungNull()
            Me(Me.tableView_TreeviewArbeitsplatz.SortierungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsInhaltSucheNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.InhaltSucheColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetInhaltSucheNull()
            Me(Me.tableView_TreeviewArbeitsplatz.InhaltSucheColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iseinheit_IDNull() As Boolean
            Return Me.IsNull(Me.tableView_TreeviewArbeitsplatz.einheit_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Seteinheit_IDNull()
            Me(Me.tableView_TreeviewArbeitsplatz.einheit_IDColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub View_TreeviewArbeitsplatzRowChangeEventHandler(ByVal sender As Object, ByVal e As View_TreeviewArbeitsplatzRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class View_TreeviewArbeitsplatzRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As View_TreeviewArbeitsplatzRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As View_TreeviewArbeitsplatzRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As View_TreeviewArbeitsplatzRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArbeitshilfenRow
        Inherits Global.System.Data.DataRow

        Private tableArbeitshilfen As ArbeitshilfenDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArbeitshilfen = CType(Me.Table,ArbeitshilfenDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableArbeitshilfen.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableArbeitshilfen.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Daten() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.DatenColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Daten in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.DatenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dateiname() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.DateinameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dateiname in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.DateinameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Index() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.IndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Index in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Endung() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.EndungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Endung in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.EndungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Eingespielt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.EingespieltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Eingespielt in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.EingespieltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionUp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.VersionUpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionUp in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.VersionUpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionLo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.VersionLoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionLo in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.VersionLoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.KommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kommentar in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.KommentarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt am in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Erstellt_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Erstellt_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt von in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Erstellt_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.letzteAenderung_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung am in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.letzteAenderung_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.letzteAenderung_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung von in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.letzteAenderung_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Wiederaufnahme_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme von in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Wiederaufnahme_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.Kontrolle_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle von in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.Kontrolle_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property aktiv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.aktivColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.aktivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrt() As Boolean
            Get
                Return CType(Me(Me.tableArbeitshilfen.gesperrtColumn),Boolean)
            End Get
            Set
                Me(Me.tableArbeitshilfen.gesperrtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtVon() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.gesperrtVonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtVon in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.gesperrtVonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtAm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.gesperrtAmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtAm in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.gesperrtAmColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property inPapierkorb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.inPapierkorbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte inPapierkorb in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.inPapierkorbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anzeigename() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.AnzeigenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzeigename in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.AnzeigenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Art() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.ArtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.ArtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID_Orginal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen.ID_OrginalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Orginal in Tabelle Arbeitshilfen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen.ID_OrginalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDatenNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.DatenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDatenNull()
            Me(Me.tableArbeitshilfen.DatenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDateinameNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.DateinameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDateinameNull()
            Me(Me.tableArbeitshilfen.DateinameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIndexNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.IndexColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIndexNull()
            Me(Me.tableArbeitshilfen.IndexColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEndungNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.EndungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEndungNull()
            Me(Me.tableArbeitshilfen.EndungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEingespieltNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.EingespieltColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEingespieltNull()
            Me(Me.tableArbeitshilfen.EingespieltColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionUpNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.VersionUpColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionUpNull()
            Me(Me.tableArbeitshilfen.VersionUpColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionLoNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.VersionLoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionLoNull()
            Me(Me.tableArbeitshilfen.VersionLoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKommentarNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.KommentarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKommentarNull()
            Me(Me.tableArbeitshilfen.KommentarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Erstellt_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableArbeitshilfen.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Erstellt_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_vonNull()
            Me(Me.tableArbeitshilfen.Erstellt_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.letzteAenderung_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_amNull()
            Me(Me.tableArbeitshilfen.letzteAenderung_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.letzteAenderung_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_vonNull()
            Me(Me.tableArbeitshilfen.letzteAenderung_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableArbeitshilfen.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Wiederaufnahme_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_vonNull()
            Me(Me.tableArbeitshilfen.Wiederaufnahme_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableArbeitshilfen.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.Kontrolle_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_vonNull()
            Me(Me.tableArbeitshilfen.Kontrolle_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.aktivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetaktivNull()
            Me(Me.tableArbeitshilfen.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtVonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.gesperrtVonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtVonNull()
            Me(Me.tableArbeitshilfen.gesperrtVonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtAmNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.gesperrtAmColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtAmNull()
            Me(Me.tableArbeitshilfen.gesperrtAmColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsinPapierkorbNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.inPapierkorbColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetinPapierkorbNull()
            Me(Me.tableArbeitshilfen.inPapierkorbColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAnzeigenameNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.AnzeigenameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAnzeigenameNull()
            Me(Me.tableArbeitshilfen.AnzeigenameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.ArtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArtNull()
            Me(Me.tableArbeitshilfen.ArtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableArbeitshilfen.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsID_OrginalNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen.ID_OrginalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetID_OrginalNull()
            Me(Me.tableArbeitshilfen.ID_OrginalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ArbeitshilfenRowChangeEventHandler(ByVal sender As Object, ByVal e As ArbeitshilfenRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class ArbeitshilfenRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ArbeitshilfenRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ArbeitshilfenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ArbeitshilfenRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
