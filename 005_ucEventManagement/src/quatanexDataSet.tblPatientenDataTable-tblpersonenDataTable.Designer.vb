Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPatientenRow)
        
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
            attribute2.FixedValue = "tblPatientenDataTable"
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
    Partial Public Class tblpersonenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblpersonenRow)
        
        Private columnperid As Global.System.Data.DataColumn
        
        Private columnperName1 As Global.System.Data.DataColumn
        
        Private columnperName2 As Global.System.Data.DataColumn
        
        Private columnpername3 As Global.System.Data.DataColumn
        
        Private columnperfirma1 As Global.System.Data.DataColumn
        
        Private columnperfirma2 As Global.System.Data.DataColumn
        
        Private columnperfirma3 As Global.System.Data.DataColumn
        
        Private columnperplz As Global.System.Data.DataColumn
        
        Private columnperplz_pf As Global.System.Data.DataColumn
        
        Private columnperstr As Global.System.Data.DataColumn
        
        Private columnperadresszusatz As Global.System.Data.DataColumn
        
        Private columnperpostfach As Global.System.Data.DataColumn
        
        Private columnperort As Global.System.Data.DataColumn
        
        Private columnpersprache As Global.System.Data.DataColumn
        
        Private columnper_lndid As Global.System.Data.DataColumn
        
        Private columnper_adaid As Global.System.Data.DataColumn
        
        Private columnperabteilung As Global.System.Data.DataColumn
        
        Private columnper_anrid As Global.System.Data.DataColumn
        
        Private columnper_titid As Global.System.Data.DataColumn
        
        Private columnperkommentar As Global.System.Data.DataColumn
        
        Private columnpermoddate As Global.System.Data.DataColumn
        
        Private columnperinsertdate As Global.System.Data.DataColumn
        
        Private columnperinsertuser As Global.System.Data.DataColumn
        
        Private columnperKilometer As Global.System.Data.DataColumn
        
        Private columnper_relid As Global.System.Data.DataColumn
        
        Private columnper_lndidHerkunft As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblpersonen"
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
        Public ReadOnly Property peridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pername3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpername3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perfirma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperfirma1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perfirma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperfirma2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perfirma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperfirma3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perplzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperplz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perplz_pfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperplz_pf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperstr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property peradresszusatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperadresszusatz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perpostfachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperpostfach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perspracheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersprache
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_lndidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_lndid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_adaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_adaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perabteilungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperabteilung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_anridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_anrid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_titidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_titid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perkommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperkommentar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property permoddateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpermoddate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perinsertdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperinsertdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perinsertuserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperinsertuser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perKilometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperKilometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_relidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_relid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property per_lndidHerkunftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnper_lndidHerkunft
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpersonenRow
            Get
                Return CType(Me.Rows(index),tblpersonenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblpersonenRowChanging As tblpersonenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblpersonenRowChanged As tblpersonenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblpersonenRowDeleting As tblpersonenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblpersonenRowDeleted As tblpersonenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblpersonenRow(ByVal row As tblpersonenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblpersonenRow( _
                    ByVal perName1 As String,  _
                    ByVal perName2 As String,  _
                    ByVal pername3 As String,  _
                    ByVal perfirma1 As String,  _
                    ByVal perfirma2 As String,  _
                    ByVal perfirma3 As String,  _
                    ByVal perplz As String,  _
                    ByVal perplz_pf As String,  _
                    ByVal perstr As String,  _
                    ByVal peradresszusatz As String,  _
                    ByVal perpostfach As String,  _
                    ByVal perort As String,  _
                    ByVal persprache As String,  _
                    ByVal parenttbllaenderRowByFK_tblpersonen_tbllaender As tbllaenderRow,  _
                    ByVal per_adaid As Integer,  _
                    ByVal perabteilung As String,  _
                    ByVal parenttblanredenRowByFK_tblpersonen_tblanreden As tblanredenRow,  _
                    ByVal parenttbltitelRowByFK_tblpersonen_tbltitel As tbltitelRow,  _
                    ByVal perkommentar As String,  _
                    ByVal permoddate As Integer,  _
                    ByVal perinsertdate As Date,  _
                    ByVal perinsertuser As String,  _
                    ByVal perKilometer As Double,  _
                    ByVal per_relid As Integer,  _
                    ByVal parenttbllaenderRowByFK_tblPersonen_tbllanderHerkunft As tbllaenderRow) As tblpersonenRow
            Dim rowtblpersonenRow As tblpersonenRow = CType(Me.NewRow,tblpersonenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, perName1, perName2, pername3, perfirma1, perfirma2, perfirma3, perplz, perplz_pf, perstr, peradresszusatz, perpostfach, perort, persprache, Nothing, per_adaid, perabteilung, Nothing, Nothing, perkommentar, permoddate, perinsertdate, perinsertuser, perKilometer, per_relid, Nothing}
            If (Not (parenttbllaenderRowByFK_tblpersonen_tbllaender) Is Nothing) Then
                columnValuesArray(14) = parenttbllaenderRowByFK_tblpersonen_tbllaender(0)
            End If
            If (Not (parenttblanredenRowByFK_tblpersonen_tblanreden) Is Nothing) Then
                columnValuesArray(17) = parenttblanredenRowByFK_tblpersonen_tblanreden(0)
            End If
            If (Not (parenttbltitelRowByFK_tblpersonen_tbltitel) Is Nothing) Then
                columnValuesArray(18) = parenttbltitelRowByFK_tblpersonen_tbltitel(0)
            End If
            If (Not (parenttbllaenderRowByFK_tblPersonen_tbllanderHerkunft) Is Nothing) Then
                columnValuesArray(25) = parenttbllaenderRowByFK_tblPersonen_tbllanderHerkunft(0)
            End If
            rowtblpersonenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpersonenRow)
            Return rowtblpersonenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByperid(ByVal perid As Integer) As tblpersonenRow
            Return CType(Me.Rows.Find(New Object() {perid}),tblpersonenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblpersonenDataTable = CType(MyBase.Clone,tblpersonenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblpersonenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnperid = MyBase.Columns("perid")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
            Me.columnpername3 = MyBase.Columns("pername3")
            Me.columnperfirma1 = MyBase.Columns("perfirma1")
            Me.columnperfirma2 = MyBase.Columns("perfirma2")
            Me.columnperfirma3 = MyBase.Columns("perfirma3")
            Me.columnperplz = MyBase.Columns("perplz")
            Me.columnperplz_pf = MyBase.Columns("perplz_pf")
            Me.columnperstr = MyBase.Columns("perstr")
            Me.columnperadresszusatz = MyBase.Columns("peradresszusatz")
            Me.columnperpostfach = MyBase.Columns("perpostfach")
            Me.columnperort = MyBase.Columns("perort")
            Me.columnpersprache = MyBase.Columns("persprache")
            Me.columnper_lndid = MyBase.Columns("per_lndid")
            Me.columnper_adaid = MyBase.Columns("per_adaid")
            Me.columnperabteilung = MyBase.Columns("perabteilung")
            Me.columnper_anrid = MyBase.Columns("per_anrid")
            Me.columnper_titid = MyBase.Columns("per_titid")
            Me.columnperkommentar = MyBase.Columns("perkommentar")
            Me.columnpermoddate = MyBase.Columns("permoddate")
            Me.columnperinsertdate = MyBase.Columns("perinsertdate")
            Me.columnperinsertuser = MyBase.Columns("perinsertuser")
            Me.columnperKilometer = MyBase.Columns("perKilometer")
            Me.columnper_relid = MyBase.Columns("per_relid")
            Me.columnper_lndidHerkunft = MyBase.Columns("per_lndidHerkunft")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnperid = New Global.System.Data.DataColumn("perid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperid)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnpername3 = New Global.System.Data.DataColumn("pername3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpername3)
            Me.columnperfirma1 = New Global.System.Data.DataColumn("perfirma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperfirma1)
            Me.columnperfirma2 = New Global.System.Data.DataColumn("perfirma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperfirma2)
            Me.columnperfirma3 = New Global.System.Data.DataColumn("perfirma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperfirma3)
            Me.columnperplz = New Global.System.Data.DataColumn("perplz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperplz)
            Me.columnperplz_pf = New Global.System.Data.DataColumn("perplz_pf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperplz_pf)
            Me.columnperstr = New Global.System.Data.DataColumn("perstr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperstr)
            Me.columnperadresszusatz = New Global.System.Data.DataColumn("peradresszusatz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperadresszusatz)
            Me.columnperpostfach = New Global.System.Data.DataColumn("perpostfach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperpostfach)
            Me.columnperort = New Global.System.Data.DataColumn("perort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperort)
            Me.columnpersprache = New Global.System.Data.DataColumn("persprache", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersprache)
            Me.columnper_lndid = New Global.System.Data.DataColumn("per_lndid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_lndid)
            Me.columnper_adaid = New Global.System.Data.DataColumn("per_adaid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_adaid)
            Me.columnperabteilung = New Global.System.Data.DataColumn("perabteilung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperabteilung)
            Me.columnper_anrid = New Global.System.Data.DataColumn("per_anrid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_anrid)
            Me.columnper_titid = New Global.System.Data.DataColumn("per_titid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_titid)
            Me.columnperkommentar = New Global.System.Data.DataColumn("perkommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperkommentar)
            Me.columnpermoddate = New Global.System.Data.DataColumn("permoddate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermoddate)
            Me.columnperinsertdate = New Global.System.Data.DataColumn("perinsertdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperinsertdate)
            Me.columnperinsertuser = New Global.System.Data.DataColumn("perinsertuser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperinsertuser)
            Me.columnperKilometer = New Global.System.Data.DataColumn("perKilometer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperKilometer)
            Me.columnper_relid = New Global.System.Data.DataColumn("per_relid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_relid)
            Me.columnper_lndidHerkunft = New Global.System.Data.DataColumn("per_lndidHerkunft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnper_lndidHerkunft)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnperid}, true))
            Me.columnperid.AutoIncrement = true
            Me.columnperid.AutoIncrementSeed = -1
            Me.columnperid.AutoIncrementStep = -1
            Me.columnperid.AllowDBNull = false
            Me.columnperid.ReadOnly = true
            Me.columnperid.Unique = true
            Me.columnperName1.MaxLength = 1000
            Me.columnperName2.MaxLength = 255
            Me.columnpername3.MaxLength = 1000
            Me.columnperfirma1.MaxLength = 255
            Me.columnperfirma2.MaxLength = 255
            Me.columnperfirma3.MaxLength = 255
            Me.columnperplz.MaxLength = 20
            Me.columnperplz_pf.MaxLength = 20
            Me.columnperstr.MaxLength = 255
            Me.columnperadresszusatz.MaxLength = 255
            Me.columnperpostfach.MaxLength = 255
            Me.columnperort.MaxLength = 255
            Me.columnpersprache.MaxLength = 255
            Me.columnper_lndid.AllowDBNull = false
            Me.columnper_adaid.AllowDBNull = false
            Me.columnperabteilung.MaxLength = 255
            Me.columnper_anrid.AllowDBNull = false
            Me.columnperkommentar.MaxLength = 8000
            Me.columnperinsertdate.AllowDBNull = false
            Me.columnperinsertuser.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblpersonenRow() As tblpersonenRow
            Return CType(Me.NewRow,tblpersonenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblpersonenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblpersonenRow)
        End Function
        
    End Class
    
End Class
