Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblpersonen")>  _
Public Class tblpersonen
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _perid As Integer
	
	Private _perName1 As String
	
	Private _perName2 As String
	
	Private _pername3 As String
	
	Private _perfirma1 As String
	
	Private _perfirma2 As String
	
	Private _perfirma3 As String
	
	Private _perplz As String
	
	Private _perplz_pf As String
	
	Private _perstr As String
	
	Private _peradresszusatz As String
	
	Private _perpostfach As String
	
	Private _perort As String
	
	Private _persprache As String
	
	Private _per_lndid As Integer
	
	Private _per_adaid As Integer
	
	Private _perabteilung As String
	
	Private _per_anrid As Integer
	
	Private _per_titid As System.Nullable(Of Integer)
	
	Private _perkommentar As String
	
	Private _permoddate As System.Nullable(Of Integer)
	
	Private _perinsertdate As Date
	
	Private _perinsertuser As String
	
	Private _perKilometer As System.Nullable(Of Double)
	
	Private _per_relid As System.Nullable(Of Integer)
	
	Private _per_lndidHerkunft As System.Nullable(Of Integer)
	
	Private _tblfachdienste As System.Data.Linq.EntitySet(Of tblfachdienste)
	
	Private _tblMitarbeiter As System.Data.Linq.EntitySet(Of tblMitarbeiter)
	
	Private _tblPatienten As System.Data.Linq.EntitySet(Of tblPatienten)
	
	Private _tblPatienten1 As System.Data.Linq.EntitySet(Of tblPatienten)
	
	Private _tblAngehoerige As System.Data.Linq.EntitySet(Of tblAngehoerige)
	
	Private _tblEventsPersons As System.Data.Linq.EntitySet(Of tblEventsPersons)
	
	Private _tblanreden As System.Data.Linq.EntityRef(Of tblanreden)
	
	Private _tbllaender As System.Data.Linq.EntityRef(Of tbllaender)
	
	Private _tbllaender1 As System.Data.Linq.EntityRef(Of tbllaender)
	
	Private _tbltitel As System.Data.Linq.EntityRef(Of tbltitel)
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New()
		MyBase.New
		Me._tblfachdienste = New System.Data.Linq.EntitySet(Of tblfachdienste)(AddressOf Me.attach_tblfachdienste, AddressOf Me.detach_tblfachdienste)
		Me._tblMitarbeiter = New System.Data.Linq.EntitySet(Of tblMitarbeiter)(AddressOf Me.attach_tblMitarbeiter, AddressOf Me.detach_tblMitarbeiter)
		Me._tblPatienten = New System.Data.Linq.EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
		Me._tblPatienten1 = New System.Data.Linq.EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten1, AddressOf Me.detach_tblPatienten1)
		Me._tblAngehoerige = New System.Data.Linq.EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
		Me._tblEventsPersons = New System.Data.Linq.EntitySet(Of tblEventsPersons)(AddressOf Me.attach_tblEventsPersons, AddressOf Me.detach_tblEventsPersons)
		Me._tblanreden = CType(Nothing,System.Data.Linq.EntityRef(Of tblanreden))
		Me._tbllaender = CType(Nothing,System.Data.Linq.EntityRef(Of tbllaender))
		Me._tbllaender1 = CType(Nothing,System.Data.Linq.EntityRef(Of tbllaender))
		Me._tbltitel = CType(Nothing,System.Data.Linq.EntityRef(Of tbltitel))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property perid() As Integer
		Get
			Return Me._perid
		End Get
		Set
			If ((Me._perid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._perid = value
				Me.SendPropertyChanged("perid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName1", DbType:="VarChar(1000)")>  _
	Public Property perName1() As String
		Get
			Return Me._perName1
		End Get
		Set
			If (String.Equals(Me._perName1, value) = false) Then
				Me.SendPropertyChanging
				Me._perName1 = value
				Me.SendPropertyChanged("perName1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName2", DbType:="VarChar(255)")>  _
	Public Property perName2() As String
		Get
			Return Me._perName2
		End Get
		Set
			If (String.Equals(Me._perName2, value) = false) Then
				Me.SendPropertyChanging
				Me._perName2 = value
				Me.SendPropertyChanged("perName2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pername3", DbType:="VarChar(1000)")>  _
	Public Property pername3() As String
		Get
			Return Me._pername3
		End Get
		Set
			If (String.Equals(Me._pername3, value) = false) Then
				Me.SendPropertyChanging
				Me._pername3 = value
				Me.SendPropertyChanged("pername3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma1", DbType:="VarChar(255)")>  _
	Public Property perfirma1() As String
		Get
			Return Me._perfirma1
		End Get
		Set
			If (String.Equals(Me._perfirma1, value) = false) Then
				Me.SendPropertyChanging
				Me._perfirma1 = value
				Me.SendPropertyChanged("perfirma1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma2", DbType:="VarChar(255)")>  _
	Public Property perfirma2() As String
		Get
			Return Me._perfirma2
		End Get
		Set
			If (String.Equals(Me._perfirma2, value) = false) Then
				Me.SendPropertyChanging
				Me._perfirma2 = value
				Me.SendPropertyChanged("perfirma2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma3", DbType:="VarChar(255)")>  _
	Public Property perfirma3() As String
		Get
			Return Me._perfirma3
		End Get
		Set
			If (String.Equals(Me._perfirma3, value) = false) Then
				Me.SendPropertyChanging
				Me._perfirma3 = value
				Me.SendPropertyChanged("perfirma3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perplz", DbType:="VarChar(20)")>  _
	Public Property perplz() As String
		Get
			Return Me._perplz
		End Get
		Set
			If (String.Equals(Me._perplz, value) = false) Then
				Me.SendPropertyChanging
				Me._perplz = value
				Me.SendPropertyChanged("perplz")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perplz_pf", DbType:="VarChar(20)")>  _
	Public Property perplz_pf() As String
		Get
			Return Me._perplz_pf
		End Get
		Set
			If (String.Equals(Me._perplz_pf, value) = false) Then
				Me.SendPropertyChanging
				Me._perplz_pf = value
				Me.SendPropertyChanged("perplz_pf")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perstr", DbType:="VarChar(255)")>  _
	Public Property perstr() As String
		Get
			Return Me._perstr
		End Get
		Set
			If (String.Equals(Me._perstr, value) = false) Then
				Me.SendPropertyChanging
				Me._perstr = value
				Me.SendPropertyChanged("perstr")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_peradresszusatz", DbType:="VarChar(255)")>  _
	Public Property peradresszusatz() As String
		Get
			Return Me._peradresszusatz
		End Get
		Set
			If (String.Equals(Me._peradresszusatz, value) = false) Then
				Me.SendPropertyChanging
				Me._peradresszusatz = value
				Me.SendPropertyChanged("peradresszusatz")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perpostfach", DbType:="VarChar(255)")>  _
	Public Property perpostfach() As String
		Get
			Return Me._perpostfach
		End Get
		Set
			If (String.Equals(Me._perpostfach, value) = false) Then
				Me.SendPropertyChanging
				Me._perpostfach = value
				Me.SendPropertyChanged("perpostfach")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perort", DbType:="VarChar(255)")>  _
	Public Property perort() As String
		Get
			Return Me._perort
		End Get
		Set
			If (String.Equals(Me._perort, value) = false) Then
				Me.SendPropertyChanging
				Me._perort = value
				Me.SendPropertyChanged("perort")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_persprache", DbType:="VarChar(255)")>  _
	Public Property persprache() As String
		Get
			Return Me._persprache
		End Get
		Set
			If (String.Equals(Me._persprache, value) = false) Then
				Me.SendPropertyChanging
				Me._persprache = value
				Me.SendPropertyChanged("persprache")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_lndid", DbType:="Int NOT NULL")>  _
	Public Property per_lndid() As Integer
		Get
			Return Me._per_lndid
		End Get
		Set
			If ((Me._per_lndid = value)  _
						= false) Then
				If Me._tbllaender.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._per_lndid = value
				Me.SendPropertyChanged("per_lndid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_adaid", DbType:="Int NOT NULL")>  _
	Public Property per_adaid() As Integer
		Get
			Return Me._per_adaid
		End Get
		Set
			If ((Me._per_adaid = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._per_adaid = value
				Me.SendPropertyChanged("per_adaid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perabteilung", DbType:="VarChar(255)")>  _
	Public Property perabteilung() As String
		Get
			Return Me._perabteilung
		End Get
		Set
			If (String.Equals(Me._perabteilung, value) = false) Then
				Me.SendPropertyChanging
				Me._perabteilung = value
				Me.SendPropertyChanged("perabteilung")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_anrid", DbType:="Int NOT NULL")>  _
	Public Property per_anrid() As Integer
		Get
			Return Me._per_anrid
		End Get
		Set
			If ((Me._per_anrid = value)  _
						= false) Then
				If Me._tblanreden.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._per_anrid = value
				Me.SendPropertyChanged("per_anrid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_titid", DbType:="Int")>  _
	Public Property per_titid() As System.Nullable(Of Integer)
		Get
			Return Me._per_titid
		End Get
		Set
			If (Me._per_titid.Equals(value) = false) Then
				If Me._tbltitel.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._per_titid = value
				Me.SendPropertyChanged("per_titid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perkommentar", DbType:="VarChar(8000)")>  _
	Public Property perkommentar() As String
		Get
			Return Me._perkommentar
		End Get
		Set
			If (String.Equals(Me._perkommentar, value) = false) Then
				Me.SendPropertyChanging
				Me._perkommentar = value
				Me.SendPropertyChanged("perkommentar")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_permoddate", DbType:="Int")>  _
	Public Property permoddate() As System.Nullable(Of Integer)
		Get
			Return Me._permoddate
		End Get
		Set
			If (Me._permoddate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._permoddate = value
				Me.SendPropertyChanged("permoddate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perinsertdate", DbType:="DateTime NOT NULL")>  _
	Public Property perinsertdate() As Date
		Get
			Return Me._perinsertdate
		End Get
		Set
			If ((Me._perinsertdate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._perinsertdate = value
				Me.SendPropertyChanged("perinsertdate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perinsertuser", DbType:="VarChar(100)")>  _
	Public Property perinsertuser() As String
		Get
			Return Me._perinsertuser
		End Get
		Set
			If (String.Equals(Me._perinsertuser, value) = false) Then
				Me.SendPropertyChanging
				Me._perinsertuser = value
				Me.SendPropertyChanged("perinsertuser")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perKilometer", DbType:="Float")>  _
	Public Property perKilometer() As System.Nullable(Of Double)
		Get
			Return Me._perKilometer
		End Get
		Set
			If (Me._perKilometer.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._perKilometer = value
				Me.SendPropertyChanged("perKilometer")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_relid", DbType:="Int")>  _
	Public Property per_relid() As System.Nullable(Of Integer)
		Get
			Return Me._per_relid
		End Get
		Set
			If (Me._per_relid.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._per_relid = value
				Me.SendPropertyChanged("per_relid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_lndidHerkunft", DbType:="Int")>  _
	Public Property per_lndidHerkunft() As System.Nullable(Of Integer)
		Get
			Return Me._per_lndidHerkunft
		End Get
		Set
			If (Me._per_lndidHerkunft.Equals(value) = false) Then
				If Me._tbllaender1.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._per_lndidHerkunft = value
				Me.SendPropertyChanged("per_lndidHerkunft")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblfachdienste", Storage:="_tblfachdienste", ThisKey:="perid", OtherKey:="fdi_perid")>  _
	Public Property tblfachdienste() As System.Data.Linq.EntitySet(Of tblfachdienste)
		Get
			Return Me._tblfachdienste
		End Get
		Set
			Me._tblfachdienste.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblMitarbeiter", Storage:="_tblMitarbeiter", ThisKey:="perid", OtherKey:="mit_perid")>  _
	Public Property tblMitarbeiter() As System.Data.Linq.EntitySet(Of tblMitarbeiter)
		Get
			Return Me._tblMitarbeiter
		End Get
		Set
			Me._tblMitarbeiter.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten", Storage:="_tblPatienten", ThisKey:="perid", OtherKey:="pat_perid")>  _
	Public Property tblPatienten() As System.Data.Linq.EntitySet(Of tblPatienten)
		Get
			Return Me._tblPatienten
		End Get
		Set
			Me._tblPatienten.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten1", Storage:="_tblPatienten1", ThisKey:="perid", OtherKey:="pat_peridMomentan")>  _
	Public Property tblPatienten1() As System.Data.Linq.EntitySet(Of tblPatienten)
		Get
			Return Me._tblPatienten1
		End Get
		Set
			Me._tblPatienten1.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="perid", OtherKey:="ang_Perid")>  _
	Public Property tblAngehoerige() As System.Data.Linq.EntitySet(Of tblAngehoerige)
		Get
			Return Me._tblAngehoerige
		End Get
		Set
			Me._tblAngehoerige.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblEventsPersons", Storage:="_tblEventsPersons", ThisKey:="perid", OtherKey:="evp_perID")>  _
	Public Property tblEventsPersons() As System.Data.Linq.EntitySet(Of tblEventsPersons)
		Get
			Return Me._tblEventsPersons
		End Get
		Set
			Me._tblEventsPersons.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblanreden_tblpersonen", Storage:="_tblanreden", ThisKey:="per_anrid", OtherKey:="anrid", IsForeignKey:=true)>  _
	Public Property tblanreden() As tblanreden
		Get
			Return Me._tblanreden.Entity
		End Get
		Set
			Dim previousValue As tblanreden = Me._tblanreden.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblanreden.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblanreden.Entity = Nothing
					previousValue.tblpersonen.Remove(Me)
				End If
				Me._tblanreden.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblpersonen.Add(Me)
					Me._per_anrid = value.anrid
				Else
					Me._per_anrid = CType(0,Integer)
				End If
				Me.SendPropertyChanged("tblanreden")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen", Storage:="_tbllaender", ThisKey:="per_lndid", OtherKey:="lndid", IsForeignKey:=true)>  _
	Public Property tbllaender() As tbllaender
		Get
			Return Me._tbllaender.Entity
		End Get
		Set
			Dim previousValue As tbllaender = Me._tbllaender.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tbllaender.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tbllaender.Entity = Nothing
					previousValue.tblpersonen.Remove(Me)
				End If
				Me._tbllaender.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblpersonen.Add(Me)
					Me._per_lndid = value.lndid
				Else
					Me._per_lndid = CType(0,Integer)
				End If
				Me.SendPropertyChanged("tbllaender")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbllaender_tblpersonen1", Storage:="_tbllaender1", ThisKey:="per_lndidHerkunft", OtherKey:="lndid", IsForeignKey:=true)>  _
	Public Property tbllaender1() As tbllaender
		Get
			Return Me._tbllaender1.Entity
		End Get
		Set
			Dim previousValue As tbllaender = Me._tbllaender1.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tbllaender1.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tbllaender1.Entity = Nothing
					previousValue.tblpersonen1.Remove(Me)
				End If
				Me._tbllaender1.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblpersonen1.Add(Me)
					Me._per_lndidHerkunft = value.lndid
				Else
					Me._per_lndidHerkunft = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tbllaender1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tbltitel_tblpersonen", Storage:="_tbltitel", ThisKey:="per_titid", OtherKey:="titid", IsForeignKey:=true)>  _
	Public Property tbltitel() As tbltitel
		Get
			Return Me._tbltitel.Entity
		End Get
		Set
			Dim previousValue As tbltitel = Me._tbltitel.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tbltitel.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tbltitel.Entity = Nothing
					previousValue.tblpersonen.Remove(Me)
				End If
				Me._tbltitel.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblpersonen.Add(Me)
					Me._per_titid = value.titid
				Else
					Me._per_titid = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("tbltitel")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblfachdienste(ByVal entity As tblfachdienste)
		Me.SendPropertyChanging
		entity.tblpersonen = Me
	End Sub
	
	Private Sub detach_tblfachdienste(ByVal entity As tblfachdienste)
		Me.SendPropertyChanging
		entity.tblpersonen = Nothing
	End Sub
	
	Private Sub attach_tblMitarbeiter(ByVal entity As tblMitarbeiter)
		Me.SendPropertyChanging
		entity.tblpersonen = Me
	End Sub
	
	Private Sub detach_tblMitarbeiter(ByVal entity As tblMitarbeiter)
		Me.SendPropertyChanging
		entity.tblpersonen = Nothing
	End Sub
	
	Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblpersonen = Me
	End Sub
	
	Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblpersonen = Nothing
	End Sub
	
	Private Sub attach_tblPatienten1(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblpersonen1 = Me
	End Sub
	
	Private Sub detach_tblPatienten1(ByVal entity As tblPatienten)
		Me.SendPropertyChanging
		entity.tblpersonen1 = Nothing
	End Sub
	
	Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging
		entity.tblpersonen = Me
	End Sub
	
	Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
		Me.SendPropertyChanging
		entity.tblpersonen = Nothing
	End Sub
	
	Private Sub attach_tblEventsPersons(ByVal entity As tblEventsPersons)
		Me.SendPropertyChanging
		entity.tblpersonen = Me
	End Sub
	
	Private Sub detach_tblEventsPersons(ByVal entity As tblEventsPersons)
		Me.SendPropertyChanging
		entity.tblpersonen = Nothing
	End Sub
End Class
