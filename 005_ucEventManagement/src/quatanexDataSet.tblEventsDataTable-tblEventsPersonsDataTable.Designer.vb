Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEventsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEventsRow)
        
        Private columnevtid As Global.System.Data.DataColumn
        
        Private columnevtText As Global.System.Data.DataColumn
        
        Private columnevtDate As Global.System.Data.DataColumn
        
        Private columnevtOrt As Global.System.Data.DataColumn
        
        Private columnevtUser As Global.System.Data.DataColumn
        
        Private columnevtBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblEventsRow(ByVal row As tblEventsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblEventsRow(ByVal evtText As String, ByVal evtDate As Date, ByVal evtOrt As String, ByVal evtUser As String, ByVal evtBemerkung As String) As tblEventsRow
            Dim rowtblEventsRow As tblEventsRow = CType(Me.NewRow,tblEventsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, evtText, evtDate, evtOrt, evtUser, evtBemerkung}
            rowtblEventsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEventsRow)
            Return rowtblEventsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByevtid(ByVal evtid As Integer) As tblEventsRow
            Return CType(Me.Rows.Find(New Object() {evtid}),tblEventsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEventsDataTable = CType(MyBase.Clone,tblEventsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEventsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnevtid = MyBase.Columns("evtid")
            Me.columnevtText = MyBase.Columns("evtText")
            Me.columnevtDate = MyBase.Columns("evtDate")
            Me.columnevtOrt = MyBase.Columns("evtOrt")
            Me.columnevtUser = MyBase.Columns("evtUser")
            Me.columnevtBemerkung = MyBase.Columns("evtBemerkung")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnevtid = New Global.System.Data.DataColumn("evtid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtid)
            Me.columnevtText = New Global.System.Data.DataColumn("evtText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtText)
            Me.columnevtDate = New Global.System.Data.DataColumn("evtDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtDate)
            Me.columnevtOrt = New Global.System.Data.DataColumn("evtOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtOrt)
            Me.columnevtUser = New Global.System.Data.DataColumn("evtUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtUser)
            Me.columnevtBemerkung = New Global.System.Data.DataColumn("evtBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevtBemerkung)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnevtid}, true))
            Me.columnevtid.AutoIncrement = true
            Me.columnevtid.AutoIncrementSeed = -1
            Me.columnevtid.AutoIncrementStep = -1
            Me.columnevtid.AllowDBNull = false
            Me.columnevtid.ReadOnly = true
            Me.columnevtid.Unique = true
            Me.columnevtText.MaxLength = 8000
            Me.columnevtDate.AllowDBNull = false
            Me.columnevtOrt.MaxLength = 2000
            Me.columnevtUser.MaxLength = 255
            Me.columnevtBemerkung.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblEventsRow() As tblEventsRow
            Return CType(Me.NewRow,tblEventsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEventsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEventsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblEventsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblEventsRowChanged(Me, New tblEventsRowChangeEvent(CType(e.Row,tblEventsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblEventsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblEventsRowChanging(Me, New tblEventsRowChangeEvent(CType(e.Row,tblEventsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblEventsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblEventsRowDeleted(Me, New tblEventsRowChangeEvent(CType(e.Row,tblEventsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblEventsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblEventsRowDeleting(Me, New tblEventsRowChangeEvent(CType(e.Row,tblEventsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblEventsRow(ByVal row As tblEventsRow)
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
            attribute2.FixedValue = "tblEventsDataTable"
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
    Partial Public Class tblEventsPersonsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEventsPersonsRow)
        
        Private columnevpid As Global.System.Data.DataColumn
        
        Private columnevp_perID As Global.System.Data.DataColumn
        
        Private columnevp_evtid As Global.System.Data.DataColumn
        
        Private columnevp_angid As Global.System.Data.DataColumn
        
        Private columnevpZugesagtAm As Global.System.Data.DataColumn
        
        Private columnevpUser As Global.System.Data.DataColumn
        
        Private columnevp_fdiid As Global.System.Data.DataColumn
        
        Private columnevpAbgesagtAm As Global.System.Data.DataColumn
        
        Private columnevpTeilgenommen As Global.System.Data.DataColumn
        
        Private columnevpBemerkung As Global.System.Data.DataColumn
        
        Private columnevp_mitID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEventsPersons"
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
        Public ReadOnly Property evpidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evp_perIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevp_perID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evp_evtidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevp_evtid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evp_angidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevp_angid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evpZugesagtAmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpZugesagtAm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evpUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evp_fdiidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevp_fdiid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evpAbgesagtAmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpAbgesagtAm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evpTeilgenommenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpTeilgenommen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evpBemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevpBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evp_mitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevp_mitID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEventsPersonsRow
            Get
                Return CType(Me.Rows(index),tblEventsPersonsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEventsPersonsRowChanging As tblEventsPersonsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEventsPersonsRowChanged As tblEventsPersonsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEventsPersonsRowDeleting As tblEventsPersonsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEventsPersonsRowDeleted As tblEventsPersonsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblEventsPersonsRow(ByVal row As tblEventsPersonsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblEventsPersonsRow(ByVal parenttblpersonenRowByFK__tblEventsPersons_tblPersonen As tblpersonenRow, ByVal parenttblEventsRowByFK__tblEventsPersons_tblEvents As tblEventsRow, ByVal parenttblAngehoerigeRowByFK__tblEventsPersons_tblAngehoerige As tblAngehoerigeRow, ByVal evpZugesagtAm As Date, ByVal evpUser As String, ByVal parenttblfachdiensteRowByFK__tblEventsPersons_tblFachdienste As tblfachdiensteRow, ByVal evpAbgesagtAm As Date, ByVal evpTeilgenommen As Boolean, ByVal evpBemerkung As String, ByVal parenttblMitarbeiterRowByFK__tblEventsPersons_tblMitarbeiter As tblMitarbeiterRow) As tblEventsPersonsRow
            Dim rowtblEventsPersonsRow As tblEventsPersonsRow = CType(Me.NewRow,tblEventsPersonsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, evpZugesagtAm, evpUser, Nothing, evpAbgesagtAm, evpTeilgenommen, evpBemerkung, Nothing}
            If (Not (parenttblpersonenRowByFK__tblEventsPersons_tblPersonen) Is Nothing) Then
                columnValuesArray(1) = parenttblpersonenRowByFK__tblEventsPersons_tblPersonen(0)
            End If
            If (Not (parenttblEventsRowByFK__tblEventsPersons_tblEvents) Is Nothing) Then
                columnValuesArray(2) = parenttblEventsRowByFK__tblEventsPersons_tblEvents(0)
            End If
            If (Not (parenttblAngehoerigeRowByFK__tblEventsPersons_tblAngehoerige) Is Nothing) Then
                columnValuesArray(3) = parenttblAngehoerigeRowByFK__tblEventsPersons_tblAngehoerige(0)
            End If
            If (Not (parenttblfachdiensteRowByFK__tblEventsPersons_tblFachdienste) Is Nothing) Then
                columnValuesArray(6) = parenttblfachdiensteRowByFK__tblEventsPersons_tblFachdienste(0)
            End If
            If (Not (parenttblMitarbeiterRowByFK__tblEventsPersons_tblMitarbeiter) Is Nothing) Then
                columnValuesArray(10) = parenttblMitarbeiterRowByFK__tblEventsPersons_tblMitarbeiter(0)
            End If
            rowtblEventsPersonsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEventsPersonsRow)
            Return rowtblEventsPersonsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByevpid(ByVal evpid As Integer) As tblEventsPersonsRow
            Return CType(Me.Rows.Find(New Object() {evpid}),tblEventsPersonsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEventsPersonsDataTable = CType(MyBase.Clone,tblEventsPersonsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEventsPersonsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnevpid = MyBase.Columns("evpid")
            Me.columnevp_perID = MyBase.Columns("evp_perID")
            Me.columnevp_evtid = MyBase.Columns("evp_evtid")
            Me.columnevp_angid = MyBase.Columns("evp_angid")
            Me.columnevpZugesagtAm = MyBase.Columns("evpZugesagtAm")
            Me.columnevpUser = MyBase.Columns("evpUser")
            Me.columnevp_fdiid = MyBase.Columns("evp_fdiid")
            Me.columnevpAbgesagtAm = MyBase.Columns("evpAbgesagtAm")
            Me.columnevpTeilgenommen = MyBase.Columns("evpTeilgenommen")
            Me.columnevpBemerkung = MyBase.Columns("evpBemerkung")
            Me.columnevp_mitID = MyBase.Columns("evp_mitID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnevpid = New Global.System.Data.DataColumn("evpid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpid)
            Me.columnevp_perID = New Global.System.Data.DataColumn("evp_perID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevp_perID)
            Me.columnevp_evtid = New Global.System.Data.DataColumn("evp_evtid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevp_evtid)
            Me.columnevp_angid = New Global.System.Data.DataColumn("evp_angid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevp_angid)
            Me.columnevpZugesagtAm = New Global.System.Data.DataColumn("evpZugesagtAm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpZugesagtAm)
            Me.columnevpUser = New Global.System.Data.DataColumn("evpUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpUser)
            Me.columnevp_fdiid = New Global.System.Data.DataColumn("evp_fdiid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevp_fdiid)
            Me.columnevpAbgesagtAm = New Global.System.Data.DataColumn("evpAbgesagtAm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpAbgesagtAm)
            Me.columnevpTeilgenommen = New Global.System.Data.DataColumn("evpTeilgenommen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpTeilgenommen)
            Me.columnevpBemerkung = New Global.System.Data.DataColumn("evpBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevpBemerkung)
            Me.columnevp_mitID = New Global.System.Data.DataColumn("evp_mitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevp_mitID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnevpid}, true))
            Me.columnevpid.AutoIncrement = true
            Me.columnevpid.AutoIncrementSeed = -1
            Me.columnevpid.AutoIncrementStep = -1
            Me.columnevpid.AllowDBNull = false
            Me.columnevpid.ReadOnly = true
            Me.columnevpid.Unique = true
            Me.columnevp_perID.AllowDBNull = false
            Me.columnevpUser.MaxLength = 255
            Me.columnevp_fdiid.Caption = "Fachdienst"
            Me.columnevpBemerkung.MaxLength = 2000
            Me.columnevp_mitID.Caption = "Mitarbeiter"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblEventsPersonsRow() As tblEventsPersonsRow
            Return CType(Me.NewRow,tblEventsPersonsRow)
        End Function
        
    End Class
    
End Class
