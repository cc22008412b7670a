Option Strict Off
Option Explicit On

Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_IxleRen_AlleDataTable
        Inherits Global.System.Data.TypedTableBase(Of View_IxleRen_AlleRow)
        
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
        
        Private columnZF_J As Global.System.Data.DataColumn
        
        Private columnZF_N As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_IxleRen_AlleRow
            Get
                Return CType(Me.Rows(index),View_IxleRen_AlleRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRen_AlleRowChanging As View_IxleRen_AlleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRen_AlleRowChanged As View_IxleRen_AlleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRen_AlleRowDeleting As View_IxleRen_AlleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event View_IxleRen_AlleRowDeleted As View_IxleRen_AlleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddView_IxleRen_AlleRow(ByVal row As View_IxleRen_AlleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddView_IxleRen_AlleRow( _
                    ByVal ID As Integer,  _
                    ByVal ParentID As Integer,  _
                    ByVal Referenz As String,  _
                    ByVal Titel As String,  _
                    ByVal Nettorisiko As String,  _
                    ByVal NA As Boolean,  _
                    ByVal Ja As Boolean,  _
                    ByVal Nein As Boolean,  _
                    ByVal Stand_am As Date,  _
                    ByVal Wiederaufnahme_am As Date,  _
                    ByVal Wiederaufnahme_durch As String,  _
                    ByVal Kontrolle_am As Date,  _
                    ByVal Kontrolle_durch As String,  _
                    ByVal Sichtbar As Boolean,  _
                    ByVal ArbeitshilfeID As Integer,  _
                    ByVal isBold As Boolean,  _
                    ByVal NAVorhanden As Boolean,  _
                    ByVal KontrolleVorhanden As Boolean,  _
                    ByVal NettoRisikoVorhanden As Boolean,  _
                    ByVal RefParentID As Integer,  _
                    ByVal RefTCMSAHID As Integer,  _
                    ByVal istFreigegeben As Boolean,  _
                    ByVal ZF_J As Boolean,  _
                    ByVal ZF_N As Boolean) As View_IxleRen_AlleRow
            Dim rowView_IxleRen_AlleRow As View_IxleRen_AlleRow = CType(Me.NewRow,View_IxleRen_AlleRow)
            Dim columnValuesArray() As Object = New Object() {ID, ParentID, Referenz, Titel, Nettorisiko, NA, Ja, Nein, Stand_am, Wiederaufnahme_am, Wiederaufnahme_durch, Kontrolle_am, Kontrolle_durch, Sichtbar, ArbeitshilfeID, isBold, NAVorhanden, KontrolleVorhanden, NettoRisikoVorhanden, RefParentID, RefTCMSAHID, istFreigegeben, ZF_J, ZF_N}
            rowView_IxleRen_AlleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_IxleRen_AlleRow)
            Return rowView_IxleRen_AlleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_IxleRen_AlleDataTable = CType(MyBase.Clone,View_IxleRen_AlleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_IxleRen_AlleDataTable()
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
            Me.columnZF_J = New Global.System.Data.DataColumn("ZF_J", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZF_J)
            Me.columnZF_N = New Global.System.Data.DataColumn("ZF_N", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZF_N)
            Me.columnID.AllowDBNull = false
            Me.columnReferenz.MaxLength = 2147483647
            Me.columnTitel.MaxLength = 2147483647
            Me.columnNettorisiko.MaxLength = 2147483647
            Me.columnWiederaufnahme_durch.MaxLength = 2147483647
            Me.columnKontrolle_durch.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewView_IxleRen_AlleRow() As View_IxleRen_AlleRow
            Return CType(Me.NewRow,View_IxleRen_AlleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_IxleRen_AlleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_IxleRen_AlleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent View_IxleRen_AlleRowChanged(Me, New View_IxleRen_AlleRowChangeEvent(CType(e.Row,View_IxleRen_AlleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent View_IxleRen_AlleRowChanging(Me, New View_IxleRen_AlleRowChangeEvent(CType(e.Row,View_IxleRen_AlleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent View_IxleRen_AlleRowDeleted(Me, New View_IxleRen_AlleRowChangeEvent(CType(e.Row,View_IxleRen_AlleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent View_IxleRen_AlleRowDeleting(Me, New View_IxleRen_AlleRowChangeEvent(CType(e.Row,View_IxleRen_AlleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveView_IxleRen_AlleRow(ByVal row As View_IxleRen_AlleRow)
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
            attribute2.FixedValue = "View_IxleRen_AlleDataTable"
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
            Me.TableName = "View_IxleRen_Alle"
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

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class View_IxleRen_AlleRow
        Inherits Global.System.Data.DataRow

        Private tableView_IxleRen_Alle As View_IxleRen_AlleDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_IxleRen_Alle = CType(Me.Table,View_IxleRen_AlleDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableView_IxleRen_Alle.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentID in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.ParentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Referenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.ReferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Referenz in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.ReferenzColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Titel in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.TitelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nettorisiko() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.NettorisikoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettorisiko in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.NettorisikoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.NAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NA in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.NAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.JaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ja in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.JaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nein() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.NeinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nein in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.NeinColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stand_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.Stand_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stand am in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.Stand_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme durch in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_durchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.Kontrolle_amColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.Kontrolle_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle durch in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.Kontrolle_durchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sichtbar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.SichtbarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sichtbar in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.SichtbarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArbeitshilfeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.ArbeitshilfeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArbeitshilfeID in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.ArbeitshilfeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property isBold() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.isBoldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isBold in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.isBoldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.NAVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NAVorhanden in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.NAVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KontrolleVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.KontrolleVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KontrolleVorhanden in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.KontrolleVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NettoRisikoVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.NettoRisikoVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettoRisikoVorhanden in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.NettoRisikoVorhandenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.RefParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RefParentID in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.RefParentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefTCMSAHID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.RefTCMSAHIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RefTCMSAHID in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.RefTCMSAHIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property istFreigegeben() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.istFreigegebenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte istFreigegeben in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.istFreigegebenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZF_J() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.ZF_JColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZF_J in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.ZF_JColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZF_N() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_IxleRen_Alle.ZF_NColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZF_N in Tabelle View_IxleRen_Alle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_IxleRen_Alle.ZF_NColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.ParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetParentIDNull()
            Me(Me.tableView_IxleRen_Alle.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsReferenzNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.ReferenzColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetReferenzNull()
            Me(Me.tableView_IxleRen_Alle.ReferenzColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsTitelNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.TitelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetTitelNull()
            Me(Me.tableView_IxleRen_Alle.TitelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNettorisikoNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.NettorisikoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNettorisikoNull()
            Me(Me.tableView_IxleRen_Alle.NettorisikoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNANull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.NAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNANull()
            Me(Me.tableView_IxleRen_Alle.NAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsJaNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.JaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetJaNull()
            Me(Me.tableView_IxleRen_Alle.JaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNeinNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.NeinColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNeinNull()
            Me(Me.tableView_IxleRen_Alle.NeinColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsStand_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.Stand_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetStand_amNull()
            Me(Me.tableView_IxleRen_Alle.Stand_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.Wiederaufnahme_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_amNull()
            Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsWiederaufnahme_durchNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.Wiederaufnahme_durchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetWiederaufnahme_durchNull()
            Me(Me.tableView_IxleRen_Alle.Wiederaufnahme_durchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_amNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.Kontrolle_amColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_amNull()
            Me(Me.tableView_IxleRen_Alle.Kontrolle_amColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolle_durchNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.Kontrolle_durchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolle_durchNull()
            Me(Me.tableView_IxleRen_Alle.Kontrolle_durchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSichtbarNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.SichtbarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSichtbarNull()
            Me(Me.tableView_IxleRen_Alle.SichtbarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsArbeitshilfeIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.ArbeitshilfeIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetArbeitshilfeIDNull()
            Me(Me.tableView_IxleRen_Alle.ArbeitshilfeIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsisBoldNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.isBoldColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetisBoldNull()
            Me(Me.tableView_IxleRen_Alle.isBoldColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNAVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.NAVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNAVorhandenNull()
            Me(Me.tableView_IxleRen_Alle.NAVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsKontrolleVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.KontrolleVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetKontrolleVorhandenNull()
            Me(Me.tableView_IxleRen_Alle.KontrolleVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNettoRisikoVorhandenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.NettoRisikoVorhandenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNettoRisikoVorhandenNull()
            Me(Me.tableView_IxleRen_Alle.NettoRisikoVorhandenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsRefParentIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.RefParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetRefParentIDNull()
            Me(Me.tableView_IxleRen_Alle.RefParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsRefTCMSAHIDNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.RefTCMSAHIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetRefTCMSAHIDNull()
            Me(Me.tableView_IxleRen_Alle.RefTCMSAHIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsistFreigegebenNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.istFreigegebenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetistFreigegebenNull()
            Me(Me.tableView_IxleRen_Alle.istFreigegebenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsZF_JNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.ZF_JColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetZF_JNull()
            Me(Me.tableView_IxleRen_Alle.ZF_JColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsZF_NNull() As Boolean
            Return Me.IsNull(Me.tableView_IxleRen_Alle.ZF_NColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetZF_NNull()
            Me(Me.tableView_IxleRen_Alle.ZF_NColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub View_IxleRen_AlleRowChangeEventHandler(ByVal sender As Object, ByVal e As View_IxleRen_AlleRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class View_IxleRen_AlleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As View_IxleRen_AlleRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As View_IxleRen_AlleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As View_IxleRen_AlleRow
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
