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
        
    End Class
    
End Class
