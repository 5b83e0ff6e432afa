Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "quatanexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/quatanexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblAngehoerige = New tblAngehoerigeDataTable()
        MyBase.Tables.Add(Me.tabletblAngehoerige)
        Me.tabletblAngehoerigenBeziehung = New tblAngehoerigenBeziehungDataTable()
        MyBase.Tables.Add(Me.tabletblAngehoerigenBeziehung)
        Me.tabletblanreden = New tblanredenDataTable()
        MyBase.Tables.Add(Me.tabletblanreden)
        Me.tabletblfachdienste = New tblfachdiensteDataTable()
        MyBase.Tables.Add(Me.tabletblfachdienste)
        Me.tabletbllaender = New tbllaenderDataTable()
        MyBase.Tables.Add(Me.tabletbllaender)
        Me.tabletblParameter = New tblParameterDataTable()
        MyBase.Tables.Add(Me.tabletblParameter)
        Me.tabletblPatienten = New tblPatientenDataTable()
        MyBase.Tables.Add(Me.tabletblPatienten)
        Me.tabletblpersonen = New tblpersonenDataTable()
        MyBase.Tables.Add(Me.tabletblpersonen)
        Me.tabletbltitel = New tbltitelDataTable()
        MyBase.Tables.Add(Me.tabletbltitel)
        Me.tabletblEvents = New tblEventsDataTable()
        MyBase.Tables.Add(Me.tabletblEvents)
        Me.tabletblEventsPersons = New tblEventsPersonsDataTable()
        MyBase.Tables.Add(Me.tabletblEventsPersons)
        Me.tabletblMitarbeiter = New tblMitarbeiterDataTable()
        MyBase.Tables.Add(Me.tabletblMitarbeiter)
        Me.relationFK_tblAngehoerige_tblAngehoerigenBeziehung = New Global.System.Data.DataRelation("FK_tblAngehoerige_tblAngehoerigenBeziehung", New Global.System.Data.DataColumn() {Me.tabletblAngehoerigenBeziehung.astidColumn}, New Global.System.Data.DataColumn() {Me.tabletblAngehoerige.ang_astidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblAngehoerige_tblAngehoerigenBeziehung)
        Me.relationFK_tblAngehoerige_tblPatienten = New Global.System.Data.DataRelation("FK_tblAngehoerige_tblPatienten", New Global.System.Data.DataColumn() {Me.tabletblPatienten.patidColumn}, New Global.System.Data.DataColumn() {Me.tabletblAngehoerige.ang_patidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblAngehoerige_tblPatienten)
        Me.relationFK_tblAngehoerige_tblpersonen = New Global.System.Data.DataRelation("FK_tblAngehoerige_tblpersonen", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblAngehoerige.ang_PeridColumn}, false)
        Me.Relations.Add(Me.relationFK_tblAngehoerige_tblpersonen)
        Me.relationFK_tblfachdienste_tblpersonen = New Global.System.Data.DataRelation("FK_tblfachdienste_tblpersonen", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblfachdienste.fdi_peridColumn}, false)
        Me.Relations.Add(Me.relationFK_tblfachdienste_tblpersonen)
        Me.relationFK_tblPatienten_tblpersonen = New Global.System.Data.DataRelation("FK_tblPatienten_tblpersonen", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatienten.pat_peridColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatienten_tblpersonen)
        Me.relationFK_tblPatienten_tblPersonen_Momentan = New Global.System.Data.DataRelation("FK_tblPatienten_tblPersonen_Momentan", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatienten.pat_peridMomentanColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatienten_tblPersonen_Momentan)
        Me.relationFK_tblpersonen_tblanreden = New Global.System.Data.DataRelation("FK_tblpersonen_tblanreden", New Global.System.Data.DataColumn() {Me.tabletblanreden.anridColumn}, New Global.System.Data.DataColumn() {Me.tabletblpersonen.per_anridColumn}, false)
        Me.Relations.Add(Me.relationFK_tblpersonen_tblanreden)
        Me.relationFK_tblpersonen_tbllaender = New Global.System.Data.DataRelation("FK_tblpersonen_tbllaender", New Global.System.Data.DataColumn() {Me.tabletbllaender.lndidColumn}, New Global.System.Data.DataColumn() {Me.tabletblpersonen.per_lndidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblpersonen_tbllaender)
        Me.relationFK_tblPersonen_tbllanderHerkunft = New Global.System.Data.DataRelation("FK_tblPersonen_tbllanderHerkunft", New Global.System.Data.DataColumn() {Me.tabletbllaender.lndidColumn}, New Global.System.Data.DataColumn() {Me.tabletblpersonen.per_lndidHerkunftColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPersonen_tbllanderHerkunft)
        Me.relationFK_tblpersonen_tbltitel = New Global.System.Data.DataRelation("FK_tblpersonen_tbltitel", New Global.System.Data.DataColumn() {Me.tabletbltitel.titidColumn}, New Global.System.Data.DataColumn() {Me.tabletblpersonen.per_titidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblpersonen_tbltitel)
        Me.relationFK__tblEventsPersons_tblAngehoerige = New Global.System.Data.DataRelation("FK__tblEventsPersons_tblAngehoerige", New Global.System.Data.DataColumn() {Me.tabletblAngehoerige.angidColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventsPersons.evp_angidColumn}, false)
        Me.Relations.Add(Me.relationFK__tblEventsPersons_tblAngehoerige)
        Me.relationFK__tblEventsPersons_tblEvents = New Global.System.Data.DataRelation("FK__tblEventsPersons_tblEvents", New Global.System.Data.DataColumn() {Me.tabletblEvents.evtidColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventsPersons.evp_evtidColumn}, false)
        Me.Relations.Add(Me.relationFK__tblEventsPersons_tblEvents)
        Me.relationFK__tblEventsPersons_tblFachdienste = New Global.System.Data.DataRelation("FK__tblEventsPersons_tblFachdienste", New Global.System.Data.DataColumn() {Me.tabletblfachdienste.fdiidColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventsPersons.evp_fdiidColumn}, false)
        Me.Relations.Add(Me.relationFK__tblEventsPersons_tblFachdienste)
        Me.relationFK__tblEventsPersons_tblPersonen = New Global.System.Data.DataRelation("FK__tblEventsPersons_tblPersonen", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventsPersons.evp_perIDColumn}, false)
        Me.Relations.Add(Me.relationFK__tblEventsPersons_tblPersonen)
        Me.relationFK_tblPatienten_tblMitarbeiter = New Global.System.Data.DataRelation("FK_tblPatienten_tblMitarbeiter", New Global.System.Data.DataColumn() {Me.tabletblMitarbeiter.mitidColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatienten.pat_mitidColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatienten_tblMitarbeiter)
        Me.relationFK__tblEventsPersons_tblMitarbeiter = New Global.System.Data.DataRelation("FK__tblEventsPersons_tblMitarbeiter", New Global.System.Data.DataColumn() {Me.tabletblMitarbeiter.mitidColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventsPersons.evp_mitIDColumn}, false)
        Me.Relations.Add(Me.relationFK__tblEventsPersons_tblMitarbeiter)
        Me.relationFK_tblMitarbeiter_tblpersonen = New Global.System.Data.DataRelation("FK_tblMitarbeiter_tblpersonen", New Global.System.Data.DataColumn() {Me.tabletblpersonen.peridColumn}, New Global.System.Data.DataColumn() {Me.tabletblMitarbeiter.mit_peridColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMitarbeiter_tblpersonen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAngehoerige() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAngehoerigenBeziehung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblanreden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblfachdienste() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbllaender() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblParameter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPatienten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblpersonen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbltitel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblEvents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblEventsPersons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMitarbeiter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As quatanexDataSet = New quatanexDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAngehoerigeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAngehoerigeRow)
        
        Private columnangid As Global.System.Data.DataColumn
        
        Private columnang_Perid As Global.System.Data.DataColumn
        
        Private columnang_astid As Global.System.Data.DataColumn
        
        Private columnang_jusid As Global.System.Data.DataColumn
        
        Private columnang_spfID As Global.System.Data.DataColumn
        
        Private columnang_patid As Global.System.Data.DataColumn
        
        Private columnang_vozid As Global.System.Data.DataColumn
        
        Private columnangKommentar As Global.System.Data.DataColumn
        
        Private columnangaktiv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAngehoerige"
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
        Public ReadOnly Property angidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_PeridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_Perid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_astidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_astid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_jusidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_jusid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_spfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_spfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_patid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ang_vozidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnang_vozid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property angKommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangKommentar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property angaktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangaktiv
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblAngehoerigeRow
            Get
                Return CType(Me.Rows(index),tblAngehoerigeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAngehoerigeRowChanging As tblAngehoerigeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAngehoerigeRowChanged As tblAngehoerigeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAngehoerigeRowDeleting As tblAngehoerigeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAngehoerigeRowDeleted As tblAngehoerigeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblAngehoerigeRow(ByVal row As tblAngehoerigeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblAngehoerigeRow(ByVal parenttblpersonenRowByFK_tblAngehoerige_tblpersonen As tblpersonenRow, ByVal parenttblAngehoerigenBeziehungRowByFK_tblAngehoerige_tblAngehoerigenBeziehung As tblAngehoerigenBeziehungRow, ByVal ang_jusid As Integer, ByVal ang_spfID As Integer, ByVal parenttblPatientenRowByFK_tblAngehoerige_tblPatienten As tblPatientenRow, ByVal ang_vozid As Integer, ByVal angKommentar As String, ByVal angaktiv As Boolean) As tblAngehoerigeRow
            Dim rowtblAngehoerigeRow As tblAngehoerigeRow = CType(Me.NewRow,tblAngehoerigeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, ang_jusid, ang_spfID, Nothing, ang_vozid, angKommentar, angaktiv}
            If (Not (parenttblpersonenRowByFK_tblAngehoerige_tblpersonen) Is Nothing) Then
                columnValuesArray(1) = parenttblpersonenRowByFK_tblAngehoerige_tblpersonen(0)
            End If
            If (Not (parenttblAngehoerigenBeziehungRowByFK_tblAngehoerige_tblAngehoerigenBeziehung) Is Nothing) Then
                columnValuesArray(2) = parenttblAngehoerigenBeziehungRowByFK_tblAngehoerige_tblAngehoerigenBeziehung(0)
            End If
            If (Not (parenttblPatientenRowByFK_tblAngehoerige_tblPatienten) Is Nothing) Then
                columnValuesArray(5) = parenttblPatientenRowByFK_tblAngehoerige_tblPatienten(0)
            End If
            rowtblAngehoerigeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAngehoerigeRow)
            Return rowtblAngehoerigeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByangid(ByVal angid As Integer) As tblAngehoerigeRow
            Return CType(Me.Rows.Find(New Object() {angid}),tblAngehoerigeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAngehoerigeDataTable = CType(MyBase.Clone,tblAngehoerigeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAngehoerigeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnangid = MyBase.Columns("angid")
            Me.columnang_Perid = MyBase.Columns("ang_Perid")
            Me.columnang_astid = MyBase.Columns("ang_astid")
            Me.columnang_jusid = MyBase.Columns("ang_jusid")
            Me.columnang_spfID = MyBase.Columns("ang_spfID")
            Me.columnang_patid = MyBase.Columns("ang_patid")
            Me.columnang_vozid = MyBase.Columns("ang_vozid")
            Me.columnangKommentar = MyBase.Columns("angKommentar")
            Me.columnangaktiv = MyBase.Columns("angaktiv")
        End Sub
        
    End Class
    
End Class
