Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.ComponentModel.Design
Imports System.Linq.Expressions
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="sapv_quatalin")>  _
Partial Public Class EventManagementContextDataContext
    Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
	
    #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
    #End Region
	
  Public Sub New()
    MyBase.New(My.MySettings.Default.quatanexConnectionString, mappingSource)
    OnCreated
  End Sub
	
  Public Sub New(ByVal connection As String)
    MyBase.New(connection, mappingSource)
    OnCreated
  End Sub
	
  Public Sub New(ByVal connection As System.Data.IDbConnection)
    MyBase.New(connection, mappingSource)
    OnCreated
  End Sub
	
  Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
    OnCreated
  End Sub
	
  Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
    OnCreated
  End Sub
	
  Public ReadOnly Property tblfachdienste() As System.Data.Linq.Table(Of tblfachdienste)
    Get
      Return Me.GetTable(Of tblfachdienste)
    End Get
  End Property
	
  Public ReadOnly Property tblanreden() As System.Data.Linq.Table(Of tblanreden)
    Get
      Return Me.GetTable(Of tblanreden)
    End Get
  End Property
	
  Public ReadOnly Property tbllaender() As System.Data.Linq.Table(Of tbllaender)
    Get
      Return Me.GetTable(Of tbllaender)
    End Get
  End Property
	
  Public ReadOnly Property tblMitarbeiter() As System.Data.Linq.Table(Of tblMitarbeiter)
    Get
      Return Me.GetTable(Of tblMitarbeiter)
    End Get
  End Property
	
  Public ReadOnly Property tbltitel() As System.Data.Linq.Table(Of tbltitel)
    Get
      Return Me.GetTable(Of tbltitel)
    End Get
  End Property
	
  Public ReadOnly Property tblpersonen() As System.Data.Linq.Table(Of tblpersonen)
    Get
      Return Me.GetTable(Of tblpersonen)
    End Get
  End Property
	
  Public ReadOnly Property tblParameter() As System.Data.Linq.Table(Of tblParameter)
    Get
      Return Me.GetTable(Of tblParameter)
    End Get
  End Property
	
  Public ReadOnly Property tblPatienten() As System.Data.Linq.Table(Of tblPatienten)
    Get
      Return Me.GetTable(Of tblPatienten)
    End Get
  End Property
	
  Public ReadOnly Property tblAngehoerige() As System.Data.Linq.Table(Of tblAngehoerige)
    Get
      Return Me.GetTable(Of tblAngehoerige)
    End Get
  End Property
	
  Public ReadOnly Property tblAngehoerigenBeziehung() As System.Data.Linq.Table(Of tblAngehoerigenBeziehung)
    Get
      Return Me.GetTable(Of tblAngehoerigenBeziehung)
    End Get
  End Property
	
  Public ReadOnly Property tblEventsPersons() As System.Data.Linq.Table(Of tblEventsPersons)
    Get
      Return Me.GetTable(Of tblEventsPersons)
    End Get
  End Property
	
  Public ReadOnly Property tblTexte() As System.Data.Linq.Table(Of tblTexte)
    Get
      Return Me.GetTable(Of tblTexte)
    End Get
  End Property
	
  Public ReadOnly Property tblEvents() As System.Data.Linq.Table(Of tblEvents)
    Get
      Return Me.GetTable(Of tblEvents)
    End Get
  End Property
End Class
	
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblfachdienste")>  _
Partial Public Class tblfachdienste
  Implements INotifyPropertyChanging, INotifyPropertyChanged
  
  Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
  
  Private _fdiid As Integer
  
  Private _fdi_perid As Integer
  
  Private _fdiKommentar As String
  
  Private _fdiBetriebsstaettenNr As String
  
  Private _fdiArztNr As String
  
  Private _fdiaktiv As Boolean
  
  Private _fdi_btnid As System.Nullable(Of Integer)
  
  Private _fdiIstKooperationspartner As System.Nullable(Of Boolean)
  
  Private _fdiInstKZ As String
  
  Private _fdiLEGS As String
  
  Private _tblEventsPersons As EntitySet(Of tblEventsPersons)
  
  Private _tblpersonen As EntityRef(Of tblpersonen)
  
    #Region "Extensibility Method Definitions"
  Partial Private Sub OnLoaded()
  End Sub
  Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
  End Sub
  Partial Private Sub OnCreated()
  End Sub
  Partial Private Sub OnfdiidChanging(ByVal value As Integer)
  End Sub
  Partial Private Sub OnfdiidChanged()
  End Sub
  Partial Private Sub Onfdi_perIDChanging(ByVal value As Integer)
  End Sub
  Partial Private Sub Onfdi_perIDChanged()
  End Sub
  Partial Private Sub OnfdiKommentarChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnfdiKommentarChanged()
  End Sub
  Partial Private Sub OnfdiBetriebsstaettenNrChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnfdiBetriebsstaettenNrChanged()
  End Sub
  Partial Private Sub OnfdiArztNrChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnfdiArztNrChanged()
  End Sub
  Partial Private Sub OnfdiaktivChanging(ByVal value As Boolean)
  End Sub
  Partial Private Sub OnfdiaktivChanged()
  End Sub
  Partial Private Sub Onfdi_btnidChanging(ByVal value As System.Nullable(Of Integer))
  End Sub
  Partial Private Sub Onfdi_btnidChanged()
  End Sub
  Partial Private Sub OnfdiIstKooperationspartnerChanging(ByVal value As System.Nullable(Of Boolean))
  End Sub
  Partial Private Sub OnfdiIstKooperationspartnerChanged()
  End Sub
  Partial Private Sub OnfdiInstKZChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnfdiInstKZChanged()
  End Sub
  Partial Private Sub OnfdiLEGSChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnfdiLEGSChanged()
  End Sub
    #End Region
	
  Public Sub New()
    MyBase.New
    Me._tblEventsPersons = New EntitySet(Of tblEventsPersons)(AddressOf Me.attach_tblEventsPersons, AddressOf Me.detach_tblEventsPersons)
    Me._tblpersonen = New EntityRef(Of tblpersonen)
    OnCreated
  End Sub
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
  Public Property fdiid() As Integer
    Get
      Return Me._fdiid
    End Get
    Set
      If ((Me._fdiid = value)  _
                  = false) Then
        Me.OnfdiidChanging(value)
        Me.SendPropertyChanging
        Me._fdiid = value
        Me.SendPropertyChanged("fdiid")
        Me.OnfdiidChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdi_perid", DbType:="Int NOT NULL")>  _
  Public Property fdi_perid() As Integer
    Get
      Return Me._fdi_perid
    End Get
    Set
      If ((Me._fdi_perid = value)  _
                  = false) Then
        If Me._tblpersonen.HasLoadedOrAssignedValue Then
          Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
        End If
        Me.Onfdi_perIDChanging(value)
        Me.SendPropertyChanging
        Me._fdi_perid = value
        Me.SendPropertyChanged("fdi_perid")
        Me.Onfdi_perIDChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiKommentar", DbType:="VarChar(1000)")>  _
  Public Property fdiKommentar() As String
    Get
      Return Me._fdiKommentar
    End Get
    Set
      If (String.Equals(Me._fdiKommentar, value) = false) Then
        Me.OnfdiKommentarChanging(value)
        Me.SendPropertyChanging
        Me._fdiKommentar = value
        Me.SendPropertyChanged("fdiKommentar")
        Me.OnfdiKommentarChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiBetriebsstaettenNr", DbType:="VarChar(50)")>  _
  Public Property fdiBetriebsstaettenNr() As String
    Get
      Return Me._fdiBetriebsstaettenNr
    End Get
    Set
      If (String.Equals(Me._fdiBetriebsstaettenNr, value) = false) Then
        Me.OnfdiBetriebsstaettenNrChanging(value)
        Me.SendPropertyChanging
        Me._fdiBetriebsstaettenNr = value
        Me.SendPropertyChanged("fdiBetriebsstaettenNr")
        Me.OnfdiBetriebsstaettenNrChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiArztNr", DbType:="VarChar(50)")>  _
  Public Property fdiArztNr() As String
    Get
      Return Me._fdiArztNr
    End Get
    Set
      If (String.Equals(Me._fdiArztNr, value) = false) Then
        Me.OnfdiArztNrChanging(value)
        Me.SendPropertyChanging
        Me._fdiArztNr = value
        Me.SendPropertyChanged("fdiArztNr")
        Me.OnfdiArztNrChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiaktiv", DbType:="Bit NOT NULL")>  _
  Public Property fdiaktiv() As Boolean
    Get
      Return Me._fdiaktiv
    End Get
    Set
      If ((Me._fdiaktiv = value)  _
                  = false) Then
        Me.OnfdiaktivChanging(value)
        Me.SendPropertyChanging
        Me._fdiaktiv = value
        Me.SendPropertyChanged("fdiaktiv")
        Me.OnfdiaktivChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdi_btnid", DbType:="Int")>  _
  Public Property fdi_btnid() As System.Nullable(Of Integer)
    Get
      Return Me._fdi_btnid
    End Get
    Set
      If (Me._fdi_btnid.Equals(value) = false) Then
        Me.Onfdi_btnidChanging(value)
        Me.SendPropertyChanging
        Me._fdi_btnid = value
        Me.SendPropertyChanged("fdi_btnid")
        Me.Onfdi_btnidChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiIstKooperationspartner", DbType:="Bit")>  _
  Public Property fdiIstKooperationspartner() As System.Nullable(Of Boolean)
    Get
      Return Me._fdiIstKooperationspartner
    End Get
    Set
      If (Me._fdiIstKooperationspartner.Equals(value) = false) Then
        Me.OnfdiIstKooperationspartnerChanging(value)
        Me.SendPropertyChanging
        Me._fdiIstKooperationspartner = value
        Me.SendPropertyChanged("fdiIstKooperationspartner")
        Me.OnfdiIstKooperationspartnerChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiInstKZ", DbType:="VarChar(255)")>  _
  Public Property fdiInstKZ() As String
    Get
      Return Me._fdiInstKZ
    End Get
    Set
      If (String.Equals(Me._fdiInstKZ, value) = false) Then
        Me.OnfdiInstKZChanging(value)
        Me.SendPropertyChanging
        Me._fdiInstKZ = value
        Me.SendPropertyChanged("fdiInstKZ")
        Me.OnfdiInstKZChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiLEGS", DbType:="VarChar(255)")>  _
  Public Property fdiLEGS() As String
    Get
      Return Me._fdiLEGS
    End Get
    Set
      If (String.Equals(Me._fdiLEGS, value) = false) Then
        Me.OnfdiLEGSChanging(value)
        Me.SendPropertyChanging
        Me._fdiLEGS = value
        Me.SendPropertyChanged("fdiLEGS")
        Me.OnfdiLEGSChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblfachdienste_tblEventsPersons", Storage:="_tblEventsPersons", ThisKey:="fdiid", OtherKey:="evp_fdiid")>  _
  Public Property tblEventsPersons() As EntitySet(Of tblEventsPersons)
    Get
      Return Me._tblEventsPersons
    End Get
    Set
      Me._tblEventsPersons.Assign(value)
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblfachdienste", Storage:="_tblpersonen", ThisKey:="fdi_perid", OtherKey:="perid", IsForeignKey:=true)>  _
  Public Property tblpersonen() As tblpersonen
    Get
      Return Me._tblpersonen.Entity
    End Get
    Set
      Dim previousValue As tblpersonen = Me._tblpersonen.Entity
      If ((Object.Equals(previousValue, value) = false)  _
                  OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = false)) Then
        Me.SendPropertyChanging
        If (Not (previousValue) Is Nothing) Then
          Me._tblpersonen.Entity = Nothing
          previousValue.tblfachdienste.Remove(Me)
        End If
        Me._tblpersonen.Entity = value
        If (Not (value) Is Nothing) Then
          value.tblfachdienste.Add(Me)
          Me._fdi_perid = value.perid
        Else
          Me._fdi_perid = CType(Nothing,Integer)
        End If
        Me.SendPropertyChanged("tblpersonen")
      End If
    End Set
  End Property
	
  Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
  Protected Overridable Sub SendPropertyChanging()
    If (Not (Me.PropertyChangingEvent) Is Nothing) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub
	
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
    If (Not (Me.PropertyChangedEvent) Is Nothing) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End If
  End Sub
	
  Private Sub attach_tblEventsPersons(ByVal entity As tblEventsPersons)
    Me.SendPropertyChanging
    entity.tblfachdienste = Me
  End Sub
	
  Private Sub detach_tblEventsPersons(ByVal entity As tblEventsPersons)
    Me.SendPropertyChanging
    entity.tblfachdienste = Nothing
  End Sub
End Class
	
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblanreden")>  _
Partial Public Class tblanreden
  Implements INotifyPropertyChanging, INotifyPropertyChanged
  
  Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
  
  Private _anrid As Integer
  
  Private _anranrede As String
  
  Private _anrtext As String
  
  Private _tblpersonen As EntitySet(Of tblpersonen)
  
    #Region "Extensibility Method Definitions"
  Partial Private Sub OnLoaded()
  End Sub
  Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
  End Sub
  Partial Private Sub OnCreated()
  End Sub
  Partial Private Sub OnanridChanging(ByVal value As Integer)
  End Sub
  Partial Private Sub OnanridChanged()
  End Sub
  Partial Private Sub OnanranredeChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnanranredeChanged()
  End Sub
  Partial Private Sub OnanrtextChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnanrtextChanged()
  End Sub
    #End Region
	
  Public Sub New()
    MyBase.New
    Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
    OnCreated
  End Sub
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anrid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
  Public Property anrid() As Integer
    Get
      Return Me._anrid
    End Get
    Set
      If ((Me._anrid = value)  _
                  = false) Then
        Me.OnanridChanging(value)
        Me.SendPropertyChanging
        Me._anrid = value
        Me.SendPropertyChanged("anrid")
        Me.OnanridChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anranrede", DbType:="VarChar(255)")>  _
  Public Property anranrede() As String
    Get
      Return Me._anranrede
    End Get
    Set
      If (String.Equals(Me._anranrede, value) = false) Then
        Me.OnanranredeChanging(value)
        Me.SendPropertyChanging
        Me._anranrede = value
        Me.SendPropertyChanged("anranrede")
        Me.OnanranredeChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_anrtext", DbType:="VarChar(255)")>  _
  Public Property anrtext() As String
    Get
      Return Me._anrtext
    End Get
    Set
      If (String.Equals(Me._anrtext, value) = false) Then
        Me.OnanrtextChanging(value)
        Me.SendPropertyChanging
        Me._anrtext = value
        Me.SendPropertyChanged("anrtext")
        Me.OnanrtextChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblanreden_tblpersonen", Storage:="_tblpersonen", ThisKey:="anrid", OtherKey:="per_anrid")>  _
  Public Property tblpersonen() As EntitySet(Of tblpersonen)
    Get
      Return Me._tblpersonen
    End Get
    Set
      Me._tblpersonen.Assign(value)
    End Set
  End Property
	
  Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
  Protected Overridable Sub SendPropertyChanging()
    If (Not (Me.PropertyChangingEvent) Is Nothing) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub
	
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
    If (Not (Me.PropertyChangedEvent) Is Nothing) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End If
  End Sub
	
  Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tblanreden = Me
  End Sub
	
  Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tblanreden = Nothing
  End Sub
End Class
	
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbllaender")>  _
Partial Public Class tbllaender
  Implements INotifyPropertyChanging, INotifyPropertyChanged
  
  Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
  
  Private _lndid As Integer
  
  Private _lndname As String
  
  Private _lndaktiv As Boolean
  
  Private _tblpersonen As EntitySet(Of tblpersonen)
  
  Private _tblpersonen1 As EntitySet(Of tblpersonen)
  
    #Region "Extensibility Method Definitions"
  Partial Private Sub OnLoaded()
  End Sub
  Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
  End Sub
  Partial Private Sub OnCreated()
  End Sub
  Partial Private Sub OnlndidChanging(ByVal value As Integer)
  End Sub
  Partial Private Sub OnlndidChanged()
  End Sub
  Partial Private Sub OnlndnameChanging(ByVal value As String)
  End Sub
  Partial Private Sub OnlndnameChanged()
  End Sub
  Partial Private Sub OnlndaktivChanging(ByVal value As Boolean)
  End Sub
  Partial Private Sub OnlndaktivChanged()
  End Sub
    #End Region
	
  Public Sub New()
    MyBase.New
    Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
    Me._tblpersonen1 = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen1, AddressOf Me.detach_tblpersonen1)
    OnCreated
  End Sub
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
  Public Property lndid() As Integer
    Get
      Return Me._lndid
    End Get
    Set
      If ((Me._lndid = value)  _
                  = false) Then
        Me.OnlndidChanging(value)
        Me.SendPropertyChanging
        Me._lndid = value
        Me.SendPropertyChanged("lndid")
        Me.OnlndidChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndname", DbType:="VarChar(255)")>  _
  Public Property lndname() As String
    Get
      Return Me._lndname
    End Get
    Set
      If (String.Equals(Me._lndname, value) = false) Then
        Me.OnlndnameChanging(value)
        Me.SendPropertyChanging
        Me._lndname = value
        Me.SendPropertyChanged("lndname")
        Me.OnlndnameChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_lndaktiv", DbType:="Bit NOT NULL")>  _
  Public Property lndaktiv() As Boolean
    Get
      Return Me._lndaktiv
    End Get
    Set
      If ((Me._lndaktiv = value)  _
                  = false) Then
        Me.OnlndaktivChanging(value)
        Me.SendPropertyChanging
        Me._lndaktiv = value
        Me.SendPropertyChanged("lndaktiv")
        Me.OnlndaktivChanged
      End If
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen", Storage:="_tblpersonen", ThisKey:="lndid", OtherKey:="per_lndid")>  _
  Public Property tblpersonen() As EntitySet(Of tblpersonen)
    Get
      Return Me._tblpersonen
    End Get
    Set
      Me._tblpersonen.Assign(value)
    End Set
  End Property
	
  <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen1", Storage:="_tblpersonen1", ThisKey:="lndid", OtherKey:="per_lndidHerkunft")>  _
  Public Property tblpersonen1() As EntitySet(Of tblpersonen)
    Get
      Return Me._tblpersonen1
    End Get
    Set
      Me._tblpersonen1.Assign(value)
    End Set
  End Property
	
  Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
  Protected Overridable Sub SendPropertyChanging()
    If (Not (Me.PropertyChangingEvent) Is Nothing) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub
	
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
    If (Not (Me.PropertyChangedEvent) Is Nothing) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End If
  End Sub
	
  Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tbllaender = Me
  End Sub
	
  Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tbllaender = Nothing
  End Sub
	
  Private Sub attach_tblpersonen1(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tbllaender1 = Me
  End Sub
	
  Private Sub detach_tblpersonen1(ByVal entity As tblpersonen)
    Me.SendPropertyChanging
    entity.tbllaender1 = Nothing
  End Sub
End Class
