Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_Dashboard_BearbeitungsstandDataTable
        Inherits Global.System.Data.TypedTableBase(Of View_Dashboard_BearbeitungsstandRow)
        
        Private columnID As Global.System.Data.DataColumn
        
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
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnFlag_Erledigt As Global.System.Data.DataColumn
        
        Private columnFlag_InBearbeittung As Global.System.Data.DataColumn
        
        Private columnFlag_Wiederaufnahme As Global.System.Data.DataColumn
        
        Private columnFlag_ZurKontrolle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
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
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnFlag_Erledigt = New Global.System.Data.DataColumn("Flag_Erledigt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_Erledigt)
            Me.columnFlag_InBearbeittung = New Global.System.Data.DataColumn("Flag_InBearbeittung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_InBearbeittung)
            Me.columnFlag_Wiederaufnahme = New Global.System.Data.DataColumn("Flag_Wiederaufnahme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_Wiederaufnahme)
            Me.columnFlag_ZurKontrolle = New Global.System.Data.DataColumn("Flag_ZurKontrolle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_ZurKontrolle)
            Me.columnID.AllowDBNull = false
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
            Me.columnstatus.AllowDBNull = false
            Me.columnstatus.MaxLength = 18
            Me.columnFlag_Erledigt.AllowDBNull = false
            Me.columnFlag_InBearbeittung.AllowDBNull = false
            Me.columnFlag_Wiederaufnahme.AllowDBNull = false
            Me.columnFlag_ZurKontrolle.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewView_Dashboard_BearbeitungsstandRow() As View_Dashboard_BearbeitungsstandRow
            Return CType(Me.NewRow,View_Dashboard_BearbeitungsstandRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_Dashboard_BearbeitungsstandRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_Dashboard_BearbeitungsstandRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent View_Dashboard_BearbeitungsstandRowChanged(Me, New View_Dashboard_BearbeitungsstandRowChangeEvent(CType(e.Row,View_Dashboard_BearbeitungsstandRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent View_Dashboard_BearbeitungsstandRowChanging(Me, New View_Dashboard_BearbeitungsstandRowChangeEvent(CType(e.Row,View_Dashboard_BearbeitungsstandRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent View_Dashboard_BearbeitungsstandRowDeleted(Me, New View_Dashboard_BearbeitungsstandRowChangeEvent(CType(e.Row,View_Dashboard_BearbeitungsstandRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent View_Dashboard_BearbeitungsstandRowDeleting(Me, New View_Dashboard_BearbeitungsstandRowChangeEvent(CType(e.Row,View_Dashboard_BearbeitungsstandRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveView_Dashboard_BearbeitungsstandRow(ByVal row As View_Dashboard_BearbeitungsstandRow)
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
            attribute2.FixedValue = "View_Dashboard_BearbeitungsstandDataTable"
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_Dashboard_Bearbeitungsstand"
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
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_ErledigtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_Erledigt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_InBearbeittungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_InBearbeittung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_WiederaufnahmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_Wiederaufnahme
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_ZurKontrolleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_ZurKontrolle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_Dashboard_BearbeitungsstandRow
            Get
                Return CType(Me.Rows(index),View_Dashboard_BearbeitungsstandRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_BearbeitungsstandRowChanging As View_Dashboard_BearbeitungsstandRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_BearbeitungsstandRowChanged As View_Dashboard_BearbeitungsstandRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_BearbeitungsstandRowDeleting As View_Dashboard_BearbeitungsstandRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_BearbeitungsstandRowDeleted As View_Dashboard_BearbeitungsstandRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddView_Dashboard_BearbeitungsstandRow(ByVal row As View_Dashboard_BearbeitungsstandRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddView_Dashboard_BearbeitungsstandRow(ByVal ID As Integer, ByVal Anzeigename As String, ByVal Art As Integer, ByVal Dateiname As String, ByVal Index As String, ByVal Endung As String, ByVal Eingespielt As Date, ByVal VersionUp As Integer, ByVal VersionLo As Integer, ByVal Kommentar As String, ByVal Erstellt_am As Date, ByVal Erstellt_von As String, ByVal letzteAenderung_am As Date, ByVal letzteAenderung_von As String, ByVal Wiederaufnahme_am As Date, ByVal Wiederaufnahme_von As String, ByVal Kontrolle_am As Date, ByVal Kontrolle_von As String, ByVal aktiv As Date, ByVal gesperrt As Boolean, ByVal gesperrtVon As String, ByVal gesperrtAm As Date, ByVal inPapierkorb As Boolean, ByVal istFreigegeben As Boolean, ByVal ParentIDRef As Integer, ByVal ID_Orginal As Integer, ByVal status As String, ByVal Flag_Erledigt As Integer, ByVal Flag_InBearbeittung As Integer, ByVal Flag_Wiederaufnahme As Integer, ByVal Flag_ZurKontrolle As Integer) As View_Dashboard_BearbeitungsstandRow
            Dim rowView_Dashboard_BearbeitungsstandRow As View_Dashboard_BearbeitungsstandRow = CType(Me.NewRow,View_Dashboard_BearbeitungsstandRow)
            Dim columnValuesArray() As Object = New Object() {ID, Anzeigename, Art, Dateiname, Index, Endung, Eingespielt, VersionUp, VersionLo, Kommentar, Erstellt_am, Erstellt_von, letzteAenderung_am, letzteAenderung_von, Wiederaufnahme_am, Wiederaufnahme_von, Kontrolle_am, Kontrolle_von, aktiv, gesperrt, gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben, ParentIDRef, ID_Orginal, status, Flag_Erledigt, Flag_InBearbeittung, Flag_Wiederaufnahme, Flag_ZurKontrolle}
            rowView_Dashboard_BearbeitungsstandRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_Dashboard_BearbeitungsstandRow)
            Return rowView_Dashboard_BearbeitungsstandRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_Dashboard_BearbeitungsstandDataTable = CType(MyBase.Clone,View_Dashboard_BearbeitungsstandDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_Dashboard_BearbeitungsstandDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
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
            Me.columnstatus = MyBase.Columns("status")
            Me.columnFlag_Erledigt = MyBase.Columns("Flag_Erledigt")
            Me.columnFlag_InBearbeittung = MyBase.Columns("Flag_InBearbeittung")
            Me.columnFlag_Wiederaufnahme = MyBase.Columns("Flag_Wiederaufnahme")
            Me.columnFlag_ZurKontrolle = MyBase.Columns("Flag_ZurKontrolle")
        End Sub

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class View_Dashboard_Beabeitungsstand_ChartDataTable
        Inherits Global.System.Data.TypedTableBase(Of View_Dashboard_Beabeitungsstand_ChartRow)
        
        Private columnkuerzel As Global.System.Data.DataColumn
        
        Private columnAH_ID As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnFlag_Freigegeben As Global.System.Data.DataColumn
        
        Private columnFlag_kontrolle As Global.System.Data.DataColumn
        
        Private columnFlas_InBearbeitung As Global.System.Data.DataColumn
        
        Private columnFlag_ZurWiederaufnahme As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_Dashboard_Beabeitungsstand_Chart"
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
        Public ReadOnly Property kuerzelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkuerzel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AH_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAH_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_FreigegebenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_Freigegeben
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_kontrolleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_kontrolle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flas_InBearbeitungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlas_InBearbeitung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Flag_ZurWiederaufnahmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_ZurWiederaufnahme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_Dashboard_Beabeitungsstand_ChartRow
            Get
                Return CType(Me.Rows(index),View_Dashboard_Beabeitungsstand_ChartRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_Beabeitungsstand_ChartRowChanging As View_Dashboard_Beabeitungsstand_ChartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_Beabeitungsstand_ChartRowChanged As View_Dashboard_Beabeitungsstand_ChartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_Beabeitungsstand_ChartRowDeleting As View_Dashboard_Beabeitungsstand_ChartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_Dashboard_Beabeitungsstand_ChartRowDeleted As View_Dashboard_Beabeitungsstand_ChartRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddView_Dashboard_Beabeitungsstand_ChartRow(ByVal row As View_Dashboard_Beabeitungsstand_ChartRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddView_Dashboard_Beabeitungsstand_ChartRow(ByVal kuerzel As String, ByVal AH_ID As Integer, ByVal status As String, ByVal Flag_Freigegeben As Integer, ByVal Flag_kontrolle As Integer, ByVal Flas_InBearbeitung As Integer, ByVal Flag_ZurWiederaufnahme As Integer) As View_Dashboard_Beabeitungsstand_ChartRow
            Dim rowView_Dashboard_Beabeitungsstand_ChartRow As View_Dashboard_Beabeitungsstand_ChartRow = CType(Me.NewRow,View_Dashboard_Beabeitungsstand_ChartRow)
            Dim columnValuesArray() As Object = New Object() {kuerzel, AH_ID, status, Flag_Freigegeben, Flag_kontrolle, Flas_InBearbeitung, Flag_ZurWiederaufnahme}
            rowView_Dashboard_Beabeitungsstand_ChartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_Dashboard_Beabeitungsstand_ChartRow)
            Return rowView_Dashboard_Beabeitungsstand_ChartRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_Dashboard_Beabeitungsstand_ChartDataTable = CType(MyBase.Clone,View_Dashboard_Beabeitungsstand_ChartDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_Dashboard_Beabeitungsstand_ChartDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkuerzel = MyBase.Columns("kuerzel")
            Me.columnAH_ID = MyBase.Columns("AH_ID")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnFlag_Freigegeben = MyBase.Columns("Flag_Freigegeben")
            Me.columnFlag_kontrolle = MyBase.Columns("Flag_kontrolle")
            Me.columnFlas_InBearbeitung = MyBase.Columns("Flas_InBearbeitung")
            Me.columnFlag_ZurWiederaufnahme = MyBase.Columns("Flag_ZurWiederaufnahme")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkuerzel = New Global.System.Data.DataColumn("kuerzel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkuerzel)
            Me.columnAH_ID = New Global.System.Data.DataColumn("AH_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAH_ID)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnFlag_Freigegeben = New Global.System.Data.DataColumn("Flag_Freigegeben", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_Freigegeben)
            Me.columnFlag_kontrolle = New Global.System.Data.DataColumn("Flag_kontrolle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_kontrolle)
            Me.columnFlas_InBearbeitung = New Global.System.Data.DataColumn("Flas_InBearbeitung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlas_InBearbeitung)
            Me.columnFlag_ZurWiederaufnahme = New Global.System.Data.DataColumn("Flag_ZurWiederaufnahme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_ZurWiederaufnahme)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewView_Dashboard_Beabeitungsstand_ChartRow() As View_Dashboard_Beabeitungsstand_ChartRow
            Return CType(Me.NewRow,View_Dashboard_Beabeitungsstand_ChartRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_Dashboard_Beabeitungsstand_ChartRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_Dashboard_Beabeitungsstand_ChartRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.View_Dashboard_Beabeitungsstand_ChartRowChangedEvent) Is Nothing) Then
                RaiseEvent View_Dashboard_Beabeitungsstand_ChartRowChanged(Me, New View_Dashboard_Beabeitungsstand_ChartRowChangeEvent(CType(e.Row,View_Dashboard_Beabeitungsstand_ChartRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.View_Dashboard_Beabeitungsstand_ChartRowChangingEvent) Is Nothing) Then
                RaiseEvent View_Dashboard_Beabeitungsstand_ChartRowChanging(Me, New View_Dashboard_Beabeitungsstand_ChartRowChangeEvent(CType(e.Row,View_Dashboard_Beabeitungsstand_ChartRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.View_Dashboard_Beabeitungsstand_ChartRowDeletedEvent) Is Nothing) Then
                RaiseEvent View_Dashboard_Beabeitungsstand_ChartRowDeleted(Me, New View_Dashboard_Beabeitungsstand_ChartRowChangeEvent(CType(e.Row,View_Dashboard_Beabeitungsstand_ChartRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.View_Dashboard_Beabeitungsstand_ChartRowDeletingEvent) Is Nothing) Then
                RaiseEvent View_Dashboard_Beabeitungsstand_ChartRowDeleting(Me, New View_Dashboard_Beabeitungsstand_ChartRowChangeEvent(CType(e.Row,View_Dashboard_Beabeitungsstand_ChartRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveView_Dashboard_Beabeitungsstand_ChartRow(ByVal row As View_Dashboard_Beabeitungsstand_ChartRow)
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
            attribute2.FixedValue = "View_Dashboard_Beabeitungsstand_ChartDataTable"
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
    Partial Public Class View_Dashboard_BearbeitungsstandRow
        Inherits Global.System.Data.DataRow

        Private tableView_Dashboard_Bearbeitungsstand As View_Dashboard_BearbeitungsstandDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Dashboard_Bearbeitungsstand = CType(Me.Table,View_Dashboard_BearbeitungsstandDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anzeigename() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.AnzeigenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzeigename in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.AnzeigenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Art() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.ArtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.ArtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dateiname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.DateinameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dateiname in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.DateinameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Index() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.IndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Index in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Endung() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.EndungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Endung in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.EndungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Eingespielt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.EingespieltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Eingespielt in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.EingespieltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionUp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionUpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionUp in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionUpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionLo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionLoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionLo in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionLoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.KommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kommentar in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.KommentarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt am in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt von in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung am in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung von in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme von in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle von in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property aktiv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.aktivColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.aktivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrt() As Boolean
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtColumn),Boolean)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtVon() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtVonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtVon in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtVonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtAm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtAmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtAm in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtAmColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property inPapierkorb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.inPapierkorbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte inPapierkorb in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.inPapierkorbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentIDRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.ParentIDRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentIDRef in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.ParentIDRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID_Orginal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.ID_OrginalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Orginal in Tabelle View_Dashboard_Bearbeitungsstand ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.ID_OrginalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property status() As String
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.statusColumn),String)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_Erledigt() As Integer
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_ErledigtColumn),Integer)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_ErledigtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_InBearbeittung() As Integer
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_InBearbeittungColumn),Integer)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_InBearbeittungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_Wiederaufnahme() As Integer
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_WiederaufnahmeColumn),Integer)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_WiederaufnahmeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_ZurKontrolle() As Integer
            Get
                Return CType(Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_ZurKontrolleColumn),Integer)
            End Get
            Set
                Me(Me.tableView_Dashboard_Bearbeitungsstand.Flag_ZurKontrolleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAnzeigenameNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.AnzeigenameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAnzeigenameNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.AnzeigenameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.ArtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArtNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.ArtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDateinameNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.DateinameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDateinameNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.DateinameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIndexNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.IndexColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIndexNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.IndexColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEndungNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.EndungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEndungNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.EndungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEingespieltNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.EingespieltColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEingespieltNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.EingespieltColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionUpNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.VersionUpColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionUpNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionUpColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionLoNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.VersionLoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionLoNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.VersionLoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKommentarNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.KommentarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKommentarNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.KommentarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_vonNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Erstellt_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_amNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_amNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_vonNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.letzteAenderung_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_vonNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Wiederaufnahme_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_vonNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_vonNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.Kontrolle_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.aktivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetaktivNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtVonNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtVonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtVonNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtVonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtAmNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtAmColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtAmNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.gesperrtAmColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsinPapierkorbNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.inPapierkorbColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetinPapierkorbNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.inPapierkorbColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsParentIDRefNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.ParentIDRefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetParentIDRefNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.ParentIDRefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsID_OrginalNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Bearbeitungsstand.ID_OrginalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetID_OrginalNull()
            Me(Me.tableView_Dashboard_Bearbeitungsstand.ID_OrginalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub View_Dashboard_BearbeitungsstandRowChangeEventHandler(ByVal sender As Object, ByVal e As View_Dashboard_BearbeitungsstandRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class View_Dashboard_BearbeitungsstandRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As View_Dashboard_BearbeitungsstandRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As View_Dashboard_BearbeitungsstandRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As View_Dashboard_BearbeitungsstandRow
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
    Partial Public Class View_Dashboard_Beabeitungsstand_ChartRow
        Inherits Global.System.Data.DataRow

        Private tableView_Dashboard_Beabeitungsstand_Chart As View_Dashboard_Beabeitungsstand_ChartDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Dashboard_Beabeitungsstand_Chart = CType(Me.Table,View_Dashboard_Beabeitungsstand_ChartDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property kuerzel() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.kuerzelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kuerzel in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.kuerzelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AH_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.AH_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AH_ID in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.AH_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte status in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_Freigegeben() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_FreigegebenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flag_Freigegeben in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_FreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_kontrolle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_kontrolleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flag_kontrolle in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_kontrolleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flas_InBearbeitung() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flas_InBearbeitungColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flas_InBearbeitung in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flas_InBearbeitungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Flag_ZurWiederaufnahme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_ZurWiederaufnahmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Flag_ZurWiederaufnahme in Tabelle View_Dashboard_Beabeitungsstand_Chart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_ZurWiederaufnahmeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IskuerzelNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.kuerzelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetkuerzelNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.kuerzelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAH_IDNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.AH_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAH_IDNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.AH_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetstatusNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFlag_FreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_FreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFlag_FreigegebenNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_FreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFlag_kontrolleNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_kontrolleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFlag_kontrolleNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_kontrolleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFlas_InBearbeitungNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flas_InBearbeitungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFlas_InBearbeitungNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flas_InBearbeitungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsFlag_ZurWiederaufnahmeNull() As Boolean
            Return Me.IsNull(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_ZurWiederaufnahmeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetFlag_ZurWiederaufnahmeNull()
            Me(Me.tableView_Dashboard_Beabeitungsstand_Chart.Flag_ZurWiederaufnahmeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub View_Dashboard_Beabeitungsstand_ChartRowChangeEventHandler(ByVal sender As Object, ByVal e As View_Dashboard_Beabeitungsstand_ChartRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class View_Dashboard_Beabeitungsstand_ChartRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As View_Dashboard_Beabeitungsstand_ChartRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As View_Dashboard_Beabeitungsstand_ChartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As View_Dashboard_Beabeitungsstand_ChartRow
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
