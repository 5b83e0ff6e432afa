'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("quatanexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblAngehoerige As tblAngehoerigeDataTable
    
    Private tabletblAngehoerigenBeziehung As tblAngehoerigenBeziehungDataTable
    
    Private tabletblanreden As tblanredenDataTable
    
    Private tabletblfachdienste As tblfachdiensteDataTable
    
    Private tabletbllaender As tbllaenderDataTable
    
    Private tabletblParameter As tblParameterDataTable
    
    Private tabletblPatienten As tblPatientenDataTable
    
    Private tabletblpersonen As tblpersonenDataTable
    
    Private tabletbltitel As tbltitelDataTable
    
    Private tabletblEvents As tblEventsDataTable
    
    Private tabletblEventsPersons As tblEventsPersonsDataTable
    
    Private tabletblMitarbeiter As tblMitarbeiterDataTable
    
    Private relationFK_tblAngehoerige_tblAngehoerigenBeziehung As Global.System.Data.DataRelation
    
    Private relationFK_tblAngehoerige_tblPatienten As Global.System.Data.DataRelation
    
    Private relationFK_tblAngehoerige_tblpersonen As Global.System.Data.DataRelation
    
    Private relationFK_tblfachdienste_tblpersonen As Global.System.Data.DataRelation
    
    Private relationFK_tblPatienten_tblpersonen As Global.System.Data.DataRelation
    
    Private relationFK_tblPatienten_tblPersonen_Momentan As Global.System.Data.DataRelation
    
    Private relationFK_tblpersonen_tblanreden As Global.System.Data.DataRelation
    
    Private relationFK_tblpersonen_tbllaender As Global.System.Data.DataRelation
    
    Private relationFK_tblPersonen_tbllanderHerkunft As Global.System.Data.DataRelation
    
    Private relationFK_tblpersonen_tbltitel As Global.System.Data.DataRelation
    
    Private relationFK__tblEventsPersons_tblAngehoerige As Global.System.Data.DataRelation
    
    Private relationFK__tblEventsPersons_tblEvents As Global.System.Data.DataRelation
    
    Private relationFK__tblEventsPersons_tblFachdienste As Global.System.Data.DataRelation
    
    Private relationFK__tblEventsPersons_tblPersonen As Global.System.Data.DataRelation
    
    Private relationFK_tblPatienten_tblMitarbeiter As Global.System.Data.DataRelation
    
    Private relationFK__tblEventsPersons_tblMitarbeiter As Global.System.Data.DataRelation
    
    Private relationFK_tblMitarbeiter_tblpersonen As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblAngehoerige")) Is Nothing) Then
                MyBase.Tables.Add(New tblAngehoerigeDataTable(ds.Tables("tblAngehoerige")))
            End If
            If (Not (ds.Tables("tblAngehoerigenBeziehung")) Is Nothing) Then
                MyBase.Tables.Add(New tblAngehoerigenBeziehungDataTable(ds.Tables("tblAngehoerigenBeziehung")))
            End If
            If (Not (ds.Tables("tblanreden")) Is Nothing) Then
                MyBase.Tables.Add(New tblanredenDataTable(ds.Tables("tblanreden")))
            End If
            If (Not (ds.Tables("tblfachdienste")) Is Nothing) Then
                MyBase.Tables.Add(New tblfachdiensteDataTable(ds.Tables("tblfachdienste")))
            End If
            If (Not (ds.Tables("tbllaender")) Is Nothing) Then
                MyBase.Tables.Add(New tbllaenderDataTable(ds.Tables("tbllaender")))
            End If
            If (Not (ds.Tables("tblParameter")) Is Nothing) Then
                MyBase.Tables.Add(New tblParameterDataTable(ds.Tables("tblParameter")))
            End If
            If (Not (ds.Tables("tblPatienten")) Is Nothing) Then
                MyBase.Tables.Add(New tblPatientenDataTable(ds.Tables("tblPatienten")))
            End If
            If (Not (ds.Tables("tblpersonen")) Is Nothing) Then
                MyBase.Tables.Add(New tblpersonenDataTable(ds.Tables("tblpersonen")))
            End If
            If (Not (ds.Tables("tbltitel")) Is Nothing) Then
                MyBase.Tables.Add(New tbltitelDataTable(ds.Tables("tbltitel")))
            End If
            If (Not (ds.Tables("tblEvents")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventsDataTable(ds.Tables("tblEvents")))
            End If
            If (Not (ds.Tables("tblEventsPersons")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventsPersonsDataTable(ds.Tables("tblEventsPersons")))
            End If
            If (Not (ds.Tables("tblMitarbeiter")) Is Nothing) Then
                MyBase.Tables.Add(New tblMitarbeiterDataTable(ds.Tables("tblMitarbeiter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblAngehoerige() As tblAngehoerigeDataTable
        Get
            Return Me.tabletblAngehoerige
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblAngehoerigenBeziehung() As tblAngehoerigenBeziehungDataTable
        Get
            Return Me.tabletblAngehoerigenBeziehung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblanreden() As tblanredenDataTable
        Get
            Return Me.tabletblanreden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblfachdienste() As tblfachdiensteDataTable
        Get
            Return Me.tabletblfachdienste
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbllaender() As tbllaenderDataTable
        Get
            Return Me.tabletbllaender
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblParameter() As tblParameterDataTable
        Get
            Return Me.tabletblParameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblPatienten() As tblPatientenDataTable
        Get
            Return Me.tabletblPatienten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblpersonen() As tblpersonenDataTable
        Get
            Return Me.tabletblpersonen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbltitel() As tbltitelDataTable
        Get
            Return Me.tabletbltitel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblEvents() As tblEventsDataTable
        Get
            Return Me.tabletblEvents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblEventsPersons() As tblEventsPersonsDataTable
        Get
            Return Me.tabletblEventsPersons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblMitarbeiter() As tblMitarbeiterDataTable
        Get
            Return Me.tabletblMitarbeiter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As quatanexDataSet = CType(MyBase.Clone,quatanexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblAngehoerige")) Is Nothing) Then
                MyBase.Tables.Add(New tblAngehoerigeDataTable(ds.Tables("tblAngehoerige")))
            End If
            If (Not (ds.Tables("tblAngehoerigenBeziehung")) Is Nothing) Then
                MyBase.Tables.Add(New tblAngehoerigenBeziehungDataTable(ds.Tables("tblAngehoerigenBeziehung")))
            End If
            If (Not (ds.Tables("tblanreden")) Is Nothing) Then
                MyBase.Tables.Add(New tblanredenDataTable(ds.Tables("tblanreden")))
            End If
            If (Not (ds.Tables("tblfachdienste")) Is Nothing) Then
                MyBase.Tables.Add(New tblfachdiensteDataTable(ds.Tables("tblfachdienste")))
            End If
            If (Not (ds.Tables("tbllaender")) Is Nothing) Then
                MyBase.Tables.Add(New tbllaenderDataTable(ds.Tables("tbllaender")))
            End If
            If (Not (ds.Tables("tblParameter")) Is Nothing) Then
                MyBase.Tables.Add(New tblParameterDataTable(ds.Tables("tblParameter")))
            End If
            If (Not (ds.Tables("tblPatienten")) Is Nothing) Then
                MyBase.Tables.Add(New tblPatientenDataTable(ds.Tables("tblPatienten")))
            End If
            If (Not (ds.Tables("tblpersonen")) Is Nothing) Then
                MyBase.Tables.Add(New tblpersonenDataTable(ds.Tables("tblpersonen")))
            End If
            If (Not (ds.Tables("tbltitel")) Is Nothing) Then
                MyBase.Tables.Add(New tbltitelDataTable(ds.Tables("tbltitel")))
            End If
            If (Not (ds.Tables("tblEvents")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventsDataTable(ds.Tables("tblEvents")))
            End If
            If (Not (ds.Tables("tblEventsPersons")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventsPersonsDataTable(ds.Tables("tblEventsPersons")))
            End If
            If (Not (ds.Tables("tblMitarbeiter")) Is Nothing) Then
                MyBase.Tables.Add(New tblMitarbeiterDataTable(ds.Tables("tblMitarbeiter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblAngehoerige = CType(MyBase.Tables("tblAngehoerige"),tblAngehoerigeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAngehoerige) Is Nothing) Then
                Me.tabletblAngehoerige.InitVars
            End If
        End If
        Me.tabletblAngehoerigenBeziehung = CType(MyBase.Tables("tblAngehoerigenBeziehung"),tblAngehoerigenBeziehungDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAngehoerigenBeziehung) Is Nothing) Then
                Me.tabletblAngehoerigenBeziehung.InitVars
            End If
        End If
        Me.tabletblanreden = CType(MyBase.Tables("tblanreden"),tblanredenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblanreden) Is Nothing) Then
                Me.tabletblanreden.InitVars
            End If
        End If
        Me.tabletblfachdienste = CType(MyBase.Tables("tblfachdienste"),tblfachdiensteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblfachdienste) Is Nothing) Then
                Me.tabletblfachdienste.InitVars
            End If
        End If
        Me.tabletbllaender = CType(MyBase.Tables("tbllaender"),tbllaenderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbllaender) Is Nothing) Then
                Me.tabletbllaender.InitVars
            End If
        End If
        Me.tabletblParameter = CType(MyBase.Tables("tblParameter"),tblParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblParameter) Is Nothing) Then
                Me.tabletblParameter.InitVars
            End If
        End If
        Me.tabletblPatienten = CType(MyBase.Tables("tblPatienten"),tblPatientenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPatienten) Is Nothing) Then
                Me.tabletblPatienten.InitVars
            End If
        End If
        Me.tabletblpersonen = CType(MyBase.Tables("tblpersonen"),tblpersonenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpersonen) Is Nothing) Then
                Me.tabletblpersonen.InitVars
            End If
        End If
        Me.tabletbltitel = CType(MyBase.Tables("tbltitel"),tbltitelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbltitel) Is Nothing) Then
                Me.tabletbltitel.InitVars
            End If
        End If
        Me.tabletblEvents = CType(MyBase.Tables("tblEvents"),tblEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEvents) Is Nothing) Then
                Me.tabletblEvents.InitVars
            End If
        End If
        Me.tabletblEventsPersons = CType(MyBase.Tables("tblEventsPersons"),tblEventsPersonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEventsPersons) Is Nothing) Then
                Me.tabletblEventsPersons.InitVars
            End If
        End If
        Me.tabletblMitarbeiter = CType(MyBase.Tables("tblMitarbeiter"),tblMitarbeiterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMitarbeiter) Is Nothing) Then
                Me.tabletblMitarbeiter.InitVars
            End If
        End If
        Me.relationFK_tblAngehoerige_tblAngehoerigenBeziehung = Me.Relations("FK_tblAngehoerige_tblAngehoerigenBeziehung")
        Me.relationFK_tblAngehoerige_tblPatienten = Me.Relations("FK_tblAngehoerige_tblPatienten")
        Me.relationFK_tblAngehoerige_tblpersonen = Me.Relations("FK_tblAngehoerige_tblpersonen")
        Me.relationFK_tblfachdienste_tblpersonen = Me.Relations("FK_tblfachdienste_tblpersonen")
        Me.relationFK_tblPatienten_tblpersonen = Me.Relations("FK_tblPatienten_tblpersonen")
        Me.relationFK_tblPatienten_tblPersonen_Momentan = Me.Relations("FK_tblPatienten_tblPersonen_Momentan")
        Me.relationFK_tblpersonen_tblanreden = Me.Relations("FK_tblpersonen_tblanreden")
        Me.relationFK_tblpersonen_tbllaender = Me.Relations("FK_tblpersonen_tbllaender")
        Me.relationFK_tblPersonen_tbllanderHerkunft = Me.Relations("FK_tblPersonen_tbllanderHerkunft")
        Me.relationFK_tblpersonen_tbltitel = Me.Relations("FK_tblpersonen_tbltitel")
        Me.relationFK__tblEventsPersons_tblAngehoerige = Me.Relations("FK__tblEventsPersons_tblAngehoerige")
        Me.relationFK__tblEventsPersons_tblEvents = Me.Relations("FK__tblEventsPersons_tblEvents")
        Me.relationFK__tblEventsPersons_tblFachdienste = Me.Relations("FK__tblEventsPersons_tblFachdienste")
        Me.relationFK__tblEventsPersons_tblPersonen = Me.Relations("FK__tblEventsPersons_tblPersonen")
        Me.relationFK_tblPatienten_tblMitarbeiter = Me.Relations("FK_tblPatienten_tblMitarbeiter")
        Me.relationFK__tblEventsPersons_tblMitarbeiter = Me.Relations("FK__tblEventsPersons_tblMitarbeiter")
        Me.relationFK_tblMitarbeiter_tblpersonen = Me.Relations("FK_tblMitarbeiter_tblpersonen")
    End Sub
    
End Class
