Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblParameterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parBeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparBeschreibung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parBereichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparBereich
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parStringValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parStringValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parStringValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parStringValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parfloat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparfloat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parfloat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparfloat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parbool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparbool1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parbool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparbool2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parvisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparvisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblParameterRow
            Get
                Return CType(Me.Rows(index),tblParameterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblParameterRow(ByVal row As tblParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblParameterRow( _
                    ByVal parBeschreibung As String,  _
                    ByVal parBereich As String,  _
                    ByVal parName As String,  _
                    ByVal parStringValue1 As String,  _
                    ByVal parStringValue2 As String,  _
                    ByVal parStringValue3 As String,  _
                    ByVal parStringValue4 As String,  _
                    ByVal parint1 As Integer,  _
                    ByVal parint2 As Integer,  _
                    ByVal parfloat1 As Double,  _
                    ByVal parfloat2 As Double,  _
                    ByVal parbool1 As Boolean,  _
                    ByVal parbool2 As Boolean,  _
                    ByVal parDefault As Boolean,  _
                    ByVal parvisible As Boolean) As tblParameterRow
            Dim rowtblParameterRow As tblParameterRow = CType(Me.NewRow,tblParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parBeschreibung, parBereich, parName, parStringValue1, parStringValue2, parStringValue3, parStringValue4, parint1, parint2, parfloat1, parfloat2, parbool1, parbool2, parDefault, parvisible}
            rowtblParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblParameterRow)
            Return rowtblParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByparid(ByVal parid As Integer) As tblParameterRow
            Return CType(Me.Rows.Find(New Object() {parid}),tblParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblParameterDataTable = CType(MyBase.Clone,tblParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnparid = MyBase.Columns("parid")
            Me.columnparBeschreibung = MyBase.Columns("parBeschreibung")
            Me.columnparBereich = MyBase.Columns("parBereich")
            Me.columnparName = MyBase.Columns("parName")
            Me.columnparStringValue1 = MyBase.Columns("parStringValue1")
            Me.columnparStringValue2 = MyBase.Columns("parStringValue2")
            Me.columnparStringValue3 = MyBase.Columns("parStringValue3")
            Me.columnparStringValue4 = MyBase.Columns("parStringValue4")
            Me.columnparint1 = MyBase.Columns("parint1")
            Me.columnparint2 = MyBase.Columns("parint2")
            Me.columnparfloat1 = MyBase.Columns("parfloat1")
            Me.columnparfloat2 = MyBase.Columns("parfloat2")
            Me.columnparbool1 = MyBase.Columns("parbool1")
            Me.columnparbool2 = MyBase.Columns("parbool2")
            Me.columnparDefault = MyBase.Columns("parDefault")
            Me.columnparvisible = MyBase.Columns("parvisible")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnparid = New Global.System.Data.DataColumn("parid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparid)
            Me.columnparBeschreibung = New Global.System.Data.DataColumn("parBeschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparBeschreibung)
            Me.columnparBereich = New Global.System.Data.DataColumn("parBereich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparBereich)
            Me.columnparName = New Global.System.Data.DataColumn("parName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparName)
            Me.columnparStringValue1 = New Global.System.Data.DataColumn("parStringValue1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue1)
            Me.columnparStringValue2 = New Global.System.Data.DataColumn("parStringValue2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue2)
            Me.columnparStringValue3 = New Global.System.Data.DataColumn("parStringValue3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue3)
            Me.columnparStringValue4 = New Global.System.Data.DataColumn("parStringValue4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue4)
            Me.columnparint1 = New Global.System.Data.DataColumn("parint1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparint1)
            Me.columnparint2 = New Global.System.Data.DataColumn("parint2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparint2)
            Me.columnparfloat1 = New Global.System.Data.DataColumn("parfloat1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparfloat1)
            Me.columnparfloat2 = New Global.System.Data.DataColumn("parfloat2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparfloat2)
            Me.columnparbool1 = New Global.System.Data.DataColumn("parbool1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparbool1)
            Me.columnparbool2 = New Global.System.Data.DataColumn("parbool2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparbool2)
            Me.columnparDefault = New Global.System.Data.DataColumn("parDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparDefault)
            Me.columnparvisible = New Global.System.Data.DataColumn("parvisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparvisible)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnparid}, true))
            Me.columnparid.AutoIncrement = true
            Me.columnparid.AutoIncrementSeed = -1
            Me.columnparid.AutoIncrementStep = -1
            Me.columnparid.AllowDBNull = false
            Me.columnparid.ReadOnly = true
            Me.columnparid.Unique = true
            Me.columnparBeschreibung.MaxLength = 1000
            Me.columnparBereich.AllowDBNull = false
            Me.columnparBereich.MaxLength = 255
            Me.columnparName.AllowDBNull = false
            Me.columnparName.MaxLength = 255
            Me.columnparStringValue1.MaxLength = 1000
            Me.columnparStringValue2.MaxLength = 1000
            Me.columnparStringValue3.MaxLength = 1000
            Me.columnparStringValue4.MaxLength = 1000
            Me.columnparint1.AllowDBNull = false
            Me.columnparint2.AllowDBNull = false
            Me.columnparfloat1.AllowDBNull = false
            Me.columnparfloat2.AllowDBNull = false
            Me.columnparbool1.AllowDBNull = false
            Me.columnparbool2.AllowDBNull = false
            Me.columnparDefault.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblParameterRow() As tblParameterRow
            Return CType(Me.NewRow,tblParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblParameterRowChanged(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblParameterRowChanging(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblParameterRowDeleted(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblParameterRowDeleting(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblParameterRow(ByVal row As tblParameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As quatanexDataSet = New quatanexDataSet()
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
            attribute2.FixedValue = "tblParameterDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPatientenRow)
        
        Private columnpatid As Global.System.Data.DataColumn
        
        Private columnpatNummer As Global.System.Data.DataColumn
        
        Private columnpat_perid As Global.System.Data.DataColumn
        
        Private columnpat_gkvid As Global.System.Data.DataColumn
        
        Private columnpat_kstid As Global.System.Data.DataColumn
        
        Private columnpatIstWeiblich As Global.System.Data.DataColumn
        
        Private columnpatGeburtstag As Global.System.Data.DataColumn
        
        Private columnpatErstkontakt As Global.System.Data.DataColumn
        
        Private columnpatInsertUser As Global.System.Data.DataColumn
        
        Private columnpatInsertDate As Global.System.Data.DataColumn
        
        Private columnpatKommentar As Global.System.Data.DataColumn
        
        Private columnpatAbgerechnet As Global.System.Data.DataColumn
        
        Private columnpat_mitid As Global.System.Data.DataColumn
        
        Private columnpatErstKontaktKH As Global.System.Data.DataColumn
        
        Private columnpataktiv As Global.System.Data.DataColumn
        
        Private columnpatVersichertennummer As Global.System.Data.DataColumn
        
        Private columnpatSterbedatum As Global.System.Data.DataColumn
        
        Private columnpat_peridMomentan As Global.System.Data.DataColumn
        
        Private columnpatSterbeKommentar As Global.System.Data.DataColumn
        
        Private columnpat_stoid As Global.System.Data.DataColumn
        
        Private columnpat_vmaidVV As Global.System.Data.DataColumn
        
        Private columnpat_vmaidPV As Global.System.Data.DataColumn
        
        Private columnpatMigrationshintergrund As Global.System.Data.DataColumn
        
        Private columnpatBemDeckblatt As Global.System.Data.DataColumn
        
        Private columnpatSterbeangaben As Global.System.Data.DataColumn
        
        Private columnpatSterbeOrtNachWunsch As Global.System.Data.DataColumn
        
        Private columnpat_gleid As Global.System.Data.DataColumn
        
        Private columnpatZuzahlungsBefreit As Global.System.Data.DataColumn
        
        Private columnpat_vinid As Global.System.Data.DataColumn
        
        Private columnpatEinnahmeZeiten As Global.System.Data.DataColumn
        
        Private columnpatAllergien As Global.System.Data.DataColumn
        
        Private columnpatAbgerechnetAm As Global.System.Data.DataColumn
        
        Private columnpatZuListen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPatienten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_peridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_perid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_gkvidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_gkvid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_kstidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_kstid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patIstWeiblichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatIstWeiblich
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patGeburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatGeburtstag
            End Get
        End Property
        
    End Class
    
End Class
