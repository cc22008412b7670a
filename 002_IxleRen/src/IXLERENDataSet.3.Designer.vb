Option Strict Off
Option Explicit On

Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Arbeitshilfen_historieDataTable
        Inherits Global.System.Data.TypedTableBase(Of Arbeitshilfen_historieRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Arbeitshilfen_historieRowChanged As Arbeitshilfen_historieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Arbeitshilfen_historieRowDeleting As Arbeitshilfen_historieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Arbeitshilfen_historieRowDeleted As Arbeitshilfen_historieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddArbeitshilfen_historieRow(ByVal row As Arbeitshilfen_historieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddArbeitshilfen_historieRow( _
                    ByVal Daten() As Byte,  _
                    ByVal Anzeigename As String,  _
                    ByVal Art As Integer,  _
                    ByVal Dateiname As String,  _
                    ByVal Index As String,  _
                    ByVal Endung As String,  _
                    ByVal Eingespielt As Date,  _
                    ByVal VersionUp As Integer,  _
                    ByVal VersionLo As Integer,  _
                    ByVal Kommentar As String,  _
                    ByVal Erstellt_am As Date,  _
                    ByVal Erstellt_von As String,  _
                    ByVal letzteAenderung_am As Date,  _
                    ByVal letzteAenderung_von As String,  _
                    ByVal Wiederaufnahme_am As Date,  _
                    ByVal Wiederaufnahme_von As String,  _
                    ByVal Kontrolle_am As Date,  _
                    ByVal Kontrolle_von As String,  _
                    ByVal aktiv As Date,  _
                    ByVal gesperrt As Boolean,  _
                    ByVal gesperrtVon As String,  _
                    ByVal gesperrtAm As Date,  _
                    ByVal inPapierkorb As Boolean,  _
                    ByVal istFreigegeben As Boolean,  _
                    ByVal ParentIDRef As Integer,  _
                    ByVal ID_Orginal As Integer) As Arbeitshilfen_historieRow
            Dim rowArbeitshilfen_historieRow As Arbeitshilfen_historieRow = CType(Me.NewRow,Arbeitshilfen_historieRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Daten, Anzeigename, Art, Dateiname, Index, Endung, Eingespielt, VersionUp, VersionLo, Kommentar, Erstellt_am, Erstellt_von, letzteAenderung_am, letzteAenderung_von, Wiederaufnahme_am, Wiederaufnahme_von, Kontrolle_am, Kontrolle_von, aktiv, gesperrt, gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben, ParentIDRef, ID_Orginal}
            rowArbeitshilfen_historieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArbeitshilfen_historieRow)
            Return rowArbeitshilfen_historieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Arbeitshilfen_historieDataTable = CType(MyBase.Clone,Arbeitshilfen_historieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Arbeitshilfen_historieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDaten = MyBase.Columns("Daten")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDaten = New Global.System.Data.DataColumn("Daten", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaten)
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
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewArbeitshilfen_historieRow() As Arbeitshilfen_historieRow
            Return CType(Me.NewRow,Arbeitshilfen_historieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Arbeitshilfen_historieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Arbeitshilfen_historieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Arbeitshilfen_historieRowChangedEvent) Is Nothing) Then
                RaiseEvent Arbeitshilfen_historieRowChanged(Me, New Arbeitshilfen_historieRowChangeEvent(CType(e.Row,Arbeitshilfen_historieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Arbeitshilfen_historieRowChangingEvent) Is Nothing) Then
                RaiseEvent Arbeitshilfen_historieRowChanging(Me, New Arbeitshilfen_historieRowChangeEvent(CType(e.Row,Arbeitshilfen_historieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Arbeitshilfen_historieRowDeletedEvent) Is Nothing) Then
                RaiseEvent Arbeitshilfen_historieRowDeleted(Me, New Arbeitshilfen_historieRowChangeEvent(CType(e.Row,Arbeitshilfen_historieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Arbeitshilfen_historieRowDeletingEvent) Is Nothing) Then
                RaiseEvent Arbeitshilfen_historieRowDeleting(Me, New Arbeitshilfen_historieRowChangeEvent(CType(e.Row,Arbeitshilfen_historieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveArbeitshilfen_historieRow(ByVal row As Arbeitshilfen_historieRow)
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
            attribute2.FixedValue = "Arbeitshilfen_historieDataTable"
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
        
        Private Sub Arbeitshilfen_historieDataTable_Arbeitshilfen_historieRowChanging(ByVal sender As Object, ByVal e As Arbeitshilfen_historieRowChangeEvent) Handles Me.Arbeitshilfen_historieRowChanging
        End Sub

        Private columnID As Global.System.Data.DataColumn

        Private columnDaten As Global.System.Data.DataColumn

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Arbeitshilfen_historie"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Arbeitshilfen_historieRow
            Get
                Return CType(Me.Rows(index),Arbeitshilfen_historieRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Arbeitshilfen_historieRowChanging As Arbeitshilfen_historieRowChangeEventHandler

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class View_IxleRenDataTable
        Inherits Global.System.Data.TypedTableBase(Of View_IxleRenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnParentID As Global.System.Data.DataColumn
        
        Private columnReferenz As Global.System.Data.DataColumn
        
        Private columnTitel As Global.System.Data.DataColumn
        
        Private columnNettorisiko As Global.System.Data.DataColumn
        
        Private columnNA As Global.System.Data.DataColumn
        
        Private columnJa As Global.System.Data.DataColumn
        
        Private columnNein As Global.System.Data.DataColumn
        
        Private columnStand_am As Global.System.Data.DataColumn
        
        Private columnWiederaufnahme_am As Global.System.Data.DataColumn
        
        Private columnWiederaufnahme_durch As Global.System.Data.DataColumn
        
        Private columnKontrolle_am As Global.System.Data.DataColumn
        
        Private columnKontrolle_durch As Global.System.Data.DataColumn
        
        Private columnSichtbar As Global.System.Data.DataColumn
        
        Private columnArbeitshilfeID As Global.System.Data.DataColumn
        
        Private columnisBold As Global.System.Data.DataColumn
        
        Private columnNAVorhanden As Global.System.Data.DataColumn
        
        Private columnKontrolleVorhanden As Global.System.Data.DataColumn
        
        Private columnNettoRisikoVorhanden As Global.System.Data.DataColumn
        
        Private columnRefParentID As Global.System.Data.DataColumn
        
        Private columnRefTCMSAHID As Global.System.Data.DataColumn
        
        Private columnistFreigegeben As Global.System.Data.DataColumn
        
        Private columnPflichteinhaltung_J As Global.System.Data.DataColumn
        
        Private columnPflichteinhaltung_N As Global.System.Data.DataColumn
        
        Private columnZF_J As Global.System.Data.DataColumn
        
        Private columnZF_N As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_IxleRen"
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
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReferenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NettorisikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettorisiko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJa
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRenRowChanging As View_IxleRenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRenRowChanged As View_IxleRenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRenRowDeleting As View_IxleRenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRenRowDeleted As View_IxleRenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNein
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Stand_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStand_am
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
        Public ReadOnly Property Wiederaufnahme_durchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWiederaufnahme_durch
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
        Public ReadOnly Property Kontrolle_durchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolle_durch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SichtbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSichtbar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ArbeitshilfeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArbeitshilfeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property isBoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBold
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAVorhandenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVorhanden
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KontrolleVorhandenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolleVorhanden
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NettoRisikoVorhandenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettoRisikoVorhanden
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RefParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefParentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RefTCMSAHIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefTCMSAHID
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
        Public ReadOnly Property Pflichteinhaltung_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPflichteinhaltung_J
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Pflichteinhaltung_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPflichteinhaltung_N
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ZF_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZF_J
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ZF_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZF_N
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_IxleRenRow
            Get
                Return CType(Me.Rows(index),View_IxleRenRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddView_IxleRenRow(ByVal row As View_IxleRenRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddView_IxleRenRow(ByVal ID As Integer, ByVal ParentID As Integer, ByVal Referenz As String, ByVal Titel As String, ByVal Nettorisiko As String, ByVal NA As Boolean, ByVal Ja As Boolean, ByVal Nein As Boolean, ByVal Stand_am As Date, ByVal Wiederaufnahme_am As Date, ByVal Wiederaufnahme_durch As String, ByVal Kontrolle_am As Date, ByVal Kontrolle_durch As String, ByVal Sichtbar As Boolean, ByVal ArbeitshilfeID As Integer, ByVal isBold As Boolean, ByVal NAVorhanden As Boolean, ByVal KontrolleVorhanden As Boolean, ByVal NettoRisikoVorhanden As Boolean, ByVal RefParentID As Integer, ByVal RefTCMSAHID As Integer, ByVal istFreigegeben As Boolean, ByVal Pflichteinhaltung_J As Boolean, ByVal Pflichteinhaltung_N As Boolean, ByVal ZF_J As Boolean, ByVal ZF_N As Boolean) As View_IxleRenRow
            Dim rowView_IxleRenRow As View_IxleRenRow = CType(Me.NewRow,View_IxleRenRow)
            Dim columnValuesArray() As Object = New Object() {ID, ParentID, Referenz, Titel, Nettorisiko, NA, Ja, Nein, Stand_am, Wiederaufnahme_am, Wiederaufnahme_durch, Kontrolle_am, Kontrolle_durch, Sichtbar, ArbeitshilfeID, isBold, NAVorhanden, KontrolleVorhanden, NettoRisikoVorhanden, RefParentID, RefTCMSAHID, istFreigegeben, Pflichteinhaltung_J, Pflichteinhaltung_N, ZF_J, ZF_N}
            rowView_IxleRenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_IxleRenRow)
            Return rowView_IxleRenRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_IxleRenDataTable = CType(MyBase.Clone,View_IxleRenDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_IxleRenDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnReferenz = MyBase.Columns("Referenz")
            Me.columnTitel = MyBase.Columns("Titel")
            Me.columnNettorisiko = MyBase.Columns("Nettorisiko")
            Me.columnNA = MyBase.Columns("NA")
            Me.columnJa = MyBase.Columns("Ja")
            Me.columnNein = MyBase.Columns("Nein")
            Me.columnStand_am = MyBase.Columns("Stand am")
            Me.columnWiederaufnahme_am = MyBase.Columns("Wiederaufnahme am")
            Me.columnWiederaufnahme_durch = MyBase.Columns("Wiederaufnahme durch")
            Me.columnKontrolle_am = MyBase.Columns("Kontrolle am")
            Me.columnKontrolle_durch = MyBase.Columns("Kontrolle durch")
            Me.columnSichtbar = MyBase.Columns("Sichtbar")
            Me.columnArbeitshilfeID = MyBase.Columns("ArbeitshilfeID")
            Me.columnisBold = MyBase.Columns("isBold")
            Me.columnNAVorhanden = MyBase.Columns("NAVorhanden")
            Me.columnKontrolleVorhanden = MyBase.Columns("KontrolleVorhanden")
            Me.columnNettoRisikoVorhanden = MyBase.Columns("NettoRisikoVorhanden")
            Me.columnRefParentID = MyBase.Columns("RefParentID")
            Me.columnRefTCMSAHID = MyBase.Columns("RefTCMSAHID")
            Me.columnistFreigegeben = MyBase.Columns("istFreigegeben")
            Me.columnPflichteinhaltung_J = MyBase.Columns("Pflichteinhaltung_J")
            Me.columnPflichteinhaltung_N = MyBase.Columns("Pflichteinhaltung_N")
            Me.columnZF_J = MyBase.Columns("ZF_J")
            Me.columnZF_N = MyBase.Columns("ZF_N")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnReferenz = New Global.System.Data.DataColumn("Referenz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz)
            Me.columnTitel = New Global.System.Data.DataColumn("Titel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitel)
            Me.columnNettorisiko = New Global.System.Data.DataColumn("Nettorisiko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettorisiko)
            Me.columnNA = New Global.System.Data.DataColumn("NA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA)
            Me.columnJa = New Global.System.Data.DataColumn("Ja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJa)
            Me.columnNein = New Global.System.Data.DataColumn("Nein", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNein)
            Me.columnStand_am = New Global.System.Data.DataColumn("Stand am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStand_am)
            Me.columnWiederaufnahme_am = New Global.System.Data.DataColumn("Wiederaufnahme am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_am)
            Me.columnWiederaufnahme_durch = New Global.System.Data.DataColumn("Wiederaufnahme durch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWiederaufnahme_durch)
            Me.columnKontrolle_am = New Global.System.Data.DataColumn("Kontrolle am", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_am)
            Me.columnKontrolle_durch = New Global.System.Data.DataColumn("Kontrolle durch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolle_durch)
            Me.columnSichtbar = New Global.System.Data.DataColumn("Sichtbar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSichtbar)
            Me.columnArbeitshilfeID = New Global.System.Data.DataColumn("ArbeitshilfeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArbeitshilfeID)
            Me.columnisBold = New Global.System.Data.DataColumn("isBold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBold)
            Me.columnNAVorhanden = New Global.System.Data.DataColumn("NAVorhanden", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVorhanden)
            Me.columnKontrolleVorhanden = New Global.System.Data.DataColumn("KontrolleVorhanden", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolleVorhanden)
            Me.columnNettoRisikoVorhanden = New Global.System.Data.DataColumn("NettoRisikoVorhanden", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoRisikoVorhanden)
            Me.columnRefParentID = New Global.System.Data.DataColumn("RefParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefParentID)
            Me.columnRefTCMSAHID = New Global.System.Data.DataColumn("RefTCMSAHID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefTCMSAHID)
            Me.columnistFreigegeben = New Global.System.Data.DataColumn("istFreigegeben", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistFreigegeben)
            Me.columnPflichteinhaltung_J = New Global.System.Data.DataColumn("Pflichteinhaltung_J", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPflichteinhaltung_J)
            Me.columnPflichteinhaltung_N = New Global.System.Data.DataColumn("Pflichteinhaltung_N", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPflichteinhaltung_N)
            Me.columnZF_J = New Global.System.Data.DataColumn("ZF_J", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZF_J)
            Me.columnZF_N = New Global.System.Data.DataColumn("ZF_N", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZF_N)
            Me.columnID.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewView_IxleRenRow() As View_IxleRenRow
            Return CType(Me.NewRow,View_IxleRenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_IxleRenRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_IxleRenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.View_IxleRenRowChangedEvent) Is Nothing) Then
                RaiseEvent View_IxleRenRowChanged(Me, New View_IxleRenRowChangeEvent(CType(e.Row,View_IxleRenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.View_IxleRenRowChangingEvent) Is Nothing) Then
                RaiseEvent View_IxleRenRowChanging(Me, New View_IxleRenRowChangeEvent(CType(e.Row,View_IxleRenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.View_IxleRenRowDeletedEvent) Is Nothing) Then
                RaiseEvent View_IxleRenRowDeleted(Me, New View_IxleRenRowChangeEvent(CType(e.Row,View_IxleRenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.View_IxleRenRowDeletingEvent) Is Nothing) Then
                RaiseEvent View_IxleRenRowDeleting(Me, New View_IxleRenRowChangeEvent(CType(e.Row,View_IxleRenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveView_IxleRenRow(ByVal row As View_IxleRenRow)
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
            attribute2.FixedValue = "View_IxleRenDataTable"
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
    Partial Public Class Arbeitshilfen_historieRow
        Inherits Global.System.Data.DataRow

        Private tableArbeitshilfen_historie As Arbeitshilfen_historieDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArbeitshilfen_historie = CType(Me.Table,Arbeitshilfen_historieDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableArbeitshilfen_historie.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Daten() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.DatenColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Daten in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.DatenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anzeigename() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.AnzeigenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzeigename in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.AnzeigenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Art() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.ArtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.ArtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dateiname() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.DateinameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dateiname in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.DateinameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Index() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.IndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Index in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Endung() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.EndungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Endung in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.EndungColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Eingespielt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.EingespieltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Eingespielt in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.EingespieltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionUp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.VersionUpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionUp in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.VersionUpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VersionLo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.VersionLoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersionLo in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.VersionLoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.KommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kommentar in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.KommentarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt am in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Erstellt_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Erstellt_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Erstellt_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt von in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Erstellt_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.letzteAenderung_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung am in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.letzteAenderung_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property letzteAenderung_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.letzteAenderung_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letzteAenderung von in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.letzteAenderung_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme von in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.Kontrolle_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle von in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.Kontrolle_vonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property aktiv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.aktivColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.aktivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrt() As Boolean
            Get
                Return CType(Me(Me.tableArbeitshilfen_historie.gesperrtColumn),Boolean)
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.gesperrtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtVon() As String
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.gesperrtVonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtVon in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.gesperrtVonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gesperrtAm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.gesperrtAmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gesperrtAm in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.gesperrtAmColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property inPapierkorb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.inPapierkorbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte inPapierkorb in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.inPapierkorbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentIDRef() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.ParentIDRefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentIDRef in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.ParentIDRefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID_Orginal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArbeitshilfen_historie.ID_OrginalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Orginal in Tabelle Arbeitshilfen_historie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArbeitshilfen_historie.ID_OrginalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDatenNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.DatenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDatenNull()
            Me(Me.tableArbeitshilfen_historie.DatenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAnzeigenameNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.AnzeigenameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAnzeigenameNull()
            Me(Me.tableArbeitshilfen_historie.AnzeigenameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.ArtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArtNull()
            Me(Me.tableArbeitshilfen_historie.ArtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDateinameNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.DateinameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDateinameNull()
            Me(Me.tableArbeitshilfen_historie.DateinameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIndexNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.IndexColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIndexNull()
            Me(Me.tableArbeitshilfen_historie.IndexColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEndungNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.EndungColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEndungNull()
            Me(Me.tableArbeitshilfen_historie.EndungColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEingespieltNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.EingespieltColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEingespieltNull()
            Me(Me.tableArbeitshilfen_historie.EingespieltColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionUpNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.VersionUpColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionUpNull()
            Me(Me.tableArbeitshilfen_historie.VersionUpColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsVersionLoNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.VersionLoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetVersionLoNull()
            Me(Me.tableArbeitshilfen_historie.VersionLoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKommentarNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.KommentarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKommentarNull()
            Me(Me.tableArbeitshilfen_historie.KommentarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Erstellt_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableArbeitshilfen_historie.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsErstellt_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Erstellt_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetErstellt_vonNull()
            Me(Me.tableArbeitshilfen_historie.Erstellt_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.letzteAenderung_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_amNull()
            Me(Me.tableArbeitshilfen_historie.letzteAenderung_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsletzteAenderung_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.letzteAenderung_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetletzteAenderung_vonNull()
            Me(Me.tableArbeitshilfen_historie.letzteAenderung_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Wiederaufnahme_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_vonNull()
            Me(Me.tableArbeitshilfen_historie.Wiederaufnahme_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableArbeitshilfen_historie.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_vonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.Kontrolle_vonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_vonNull()
            Me(Me.tableArbeitshilfen_historie.Kontrolle_vonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.aktivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetaktivNull()
            Me(Me.tableArbeitshilfen_historie.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtVonNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.gesperrtVonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtVonNull()
            Me(Me.tableArbeitshilfen_historie.gesperrtVonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsgesperrtAmNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.gesperrtAmColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetgesperrtAmNull()
            Me(Me.tableArbeitshilfen_historie.gesperrtAmColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsinPapierkorbNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.inPapierkorbColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetinPapierkorbNull()
            Me(Me.tableArbeitshilfen_historie.inPapierkorbColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableArbeitshilfen_historie.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsParentIDRefNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.ParentIDRefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetParentIDRefNull()
            Me(Me.tableArbeitshilfen_historie.ParentIDRefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsID_OrginalNull() As Boolean
            Return Me.IsNull(Me.tableArbeitshilfen_historie.ID_OrginalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetID_OrginalNull()
            Me(Me.tableArbeitshilfen_historie.ID_OrginalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Arbeitshilfen_historieRowChangeEventHandler(ByVal sender As Object, ByVal e As Arbeitshilfen_historieRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class Arbeitshilfen_historieRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Arbeitshilfen_historieRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As Arbeitshilfen_historieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As Arbeitshilfen_historieRow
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
    Partial Public Class View_IxleRenRow
        Inherits Global.System.Data.DataRow

        Private tableView_IxleRen As View_IxleRenDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_IxleRen = CType(Me.Table,View_IxleRenDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableView_IxleRen.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableView_IxleRen.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentID in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.ParentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Referenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.ReferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Referenz in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.ReferenzColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Titel in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.TitelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nettorisiko() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.NettorisikoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettorisiko in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.NettorisikoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.NAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NA in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.NAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.JaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ja in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.JaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nein() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.NeinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nein in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.NeinColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stand_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Stand_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stand am in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Stand_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Wiederaufnahme_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme durch in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Wiederaufnahme_durchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Kontrolle_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle durch in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Kontrolle_durchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sichtbar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.SichtbarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sichtbar in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.SichtbarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArbeitshilfeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.ArbeitshilfeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArbeitshilfeID in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.ArbeitshilfeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property isBold() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.isBoldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isBold in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.isBoldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.NAVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NAVorhanden in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.NAVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KontrolleVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.KontrolleVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KontrolleVorhanden in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.KontrolleVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NettoRisikoVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.NettoRisikoVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettoRisikoVorhanden in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.NettoRisikoVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.RefParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RefParentID in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.RefParentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefTCMSAHID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.RefTCMSAHIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RefTCMSAHID in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.RefTCMSAHIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pflichteinhaltung_J() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Pflichteinhaltung_JColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pflichteinhaltung_J in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Pflichteinhaltung_JColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pflichteinhaltung_N() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.Pflichteinhaltung_NColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pflichteinhaltung_N in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.Pflichteinhaltung_NColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZF_J() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.ZF_JColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZF_J in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.ZF_JColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZF_N() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen.ZF_NColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZF_N in Tabelle View_IxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen.ZF_NColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.ParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetParentIDNull()
            Me(Me.tableView_IxleRen.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsReferenzNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.ReferenzColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetReferenzNull()
            Me(Me.tableView_IxleRen.ReferenzColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsTitelNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.TitelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetTitelNull()
            Me(Me.tableView_IxleRen.TitelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNettorisikoNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.NettorisikoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNettorisikoNull()
            Me(Me.tableView_IxleRen.NettorisikoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNANull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.NAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNANull()
            Me(Me.tableView_IxleRen.NAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsJaNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.JaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetJaNull()
            Me(Me.tableView_IxleRen.JaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNeinNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.NeinColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNeinNull()
            Me(Me.tableView_IxleRen.NeinColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsStand_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Stand_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetStand_amNull()
            Me(Me.tableView_IxleRen.Stand_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableView_IxleRen.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_durchNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Wiederaufnahme_durchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_durchNull()
            Me(Me.tableView_IxleRen.Wiederaufnahme_durchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableView_IxleRen.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_durchNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Kontrolle_durchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_durchNull()
            Me(Me.tableView_IxleRen.Kontrolle_durchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSichtbarNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.SichtbarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSichtbarNull()
            Me(Me.tableView_IxleRen.SichtbarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArbeitshilfeIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.ArbeitshilfeIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArbeitshilfeIDNull()
            Me(Me.tableView_IxleRen.ArbeitshilfeIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsisBoldNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.isBoldColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetisBoldNull()
            Me(Me.tableView_IxleRen.isBoldColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNAVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.NAVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNAVorhandenNull()
            Me(Me.tableView_IxleRen.NAVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolleVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.KontrolleVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolleVorhandenNull()
            Me(Me.tableView_IxleRen.KontrolleVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNettoRisikoVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.NettoRisikoVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNettoRisikoVorhandenNull()
            Me(Me.tableView_IxleRen.NettoRisikoVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsRefParentIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.RefParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetRefParentIDNull()
            Me(Me.tableView_IxleRen.RefParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsRefTCMSAHIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.RefTCMSAHIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetRefTCMSAHIDNull()
            Me(Me.tableView_IxleRen.RefTCMSAHIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableView_IxleRen.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsPflichteinhaltung_JNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Pflichteinhaltung_JColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetPflichteinhaltung_JNull()
            Me(Me.tableView_IxleRen.Pflichteinhaltung_JColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsPflichteinhaltung_NNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.Pflichteinhaltung_NColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetPflichteinhaltung_NNull()
            Me(Me.tableView_IxleRen.Pflichteinhaltung_NColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsZF_JNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.ZF_JColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetZF_JNull()
            Me(Me.tableView_IxleRen.ZF_JColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsZF_NNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen.ZF_NColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetZF_NNull()
            Me(Me.tableView_IxleRen.ZF_NColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub View_IxleRenRowChangeEventHandler(ByVal sender As Object, ByVal e As View_IxleRenRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class View_IxleRenRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As View_IxleRenRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As View_IxleRenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As View_IxleRenRow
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
