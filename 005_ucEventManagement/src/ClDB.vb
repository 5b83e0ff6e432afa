' Maps two database tables to LINQ to SQL entity classes: relative rows linked to a patient, a
' person and a relationship kind, and the relationship-kind rows that own a set of relatives.
' Every scalar setter ignores writes of an equal value, raises PropertyChanging before storing and
' PropertyChanged after, so a DataContext can track what was modified. Each foreign-key integer is
' kept in step with its EntityRef association. Setting the association writes the key, while
' changing the key after the reference is loaded or assigned throws. Collection sides use
' EntitySet with attach and detach callbacks that set or clear the child's back reference, and
' that setter in turn updates the child's key and its membership in the old and new collections.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.tblAngehoerige")> _
Public Class tblAngehoerige
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every changing notification of every row, so no allocation
    ''' happens per write; listeners receive an empty property name rather than the one being
    ''' changed.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _angid As Integer

    Private _ang_Perid As Nullable(Of Integer)

    Private _ang_astid As Nullable(Of Integer)

    Private _ang_jusid As Nullable(Of Integer)

    Private _ang_spfID As Nullable(Of Integer)

    ''' <summary>
    ''' Not nullable, so a relative without a patient holds 0 here rather than Nothing.
    ''' </summary>
    Private _ang_patid As Integer

    Private _ang_vozid As Nullable(Of Integer)

    Private _angKommentar As String

    Private _angaktiv As Nullable(Of Boolean)

    Private _tblEventsPersons As EntitySet(Of tblEventsPersons)

    Private _tblPatienten As EntityRef(Of tblPatienten)

    Private _tblpersonen As EntityRef(Of tblpersonen)

    Private _tblAngehoerigenBeziehung As EntityRef(Of tblAngehoerigenBeziehung)

    Public Sub New()
        MyBase.New()
        ' The callbacks run when a tblEventsPersons row is added to or removed from this set,
        ' which keeps the child's reference to this relative consistent with the collection.
        Me._tblEventsPersons = New EntitySet(Of tblEventsPersons)(AddressOf Me.attach_tblEventsPersons, AddressOf Me.detach_tblEventsPersons)
        ' CType(Nothing, ...) yields the default EntityRef, which has no loaded or assigned value;
        ' the key guards in the column setters rely on this until an association is set or loaded.
        Me._tblPatienten = CType(Nothing, EntityRef(Of tblPatienten))
        Me._tblpersonen = CType(Nothing, EntityRef(Of tblpersonen))
        Me._tblAngehoerigenBeziehung = CType(Nothing, EntityRef(Of tblAngehoerigenBeziehung))
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the identity value is read back into _angid after
    ''' an insert is submitted; a value set beforehand is not what ends up in the database.
    ''' </summary>
    <Column(Storage:="_angid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property angid() As Integer
        Get
            Return Me._angid
        End Get
        Set(ByVal value As Integer)
            If ((Me._angid = value) = False) Then
                Me.SendPropertyChanging()
                Me._angid = value
                Me.SendPropertyChanged("angid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_Perid", DbType:="Int")> _
    Public Property ang_Perid() As Nullable(Of Integer)
        Get
            Return Me._ang_Perid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal, so assigning Nothing over Nothing
            ' raises no events.
            If (Me._ang_Perid.Equals(value) = False) Then
                ' Once the person is loaded or assigned, the key must change through the
                ' tblpersonen property; writing the raw id here would let key and object disagree,
                ' so the exception is thrown instead.
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ang_Perid = value
                Me.SendPropertyChanged("ang_Perid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_astid", DbType:="Int")> _
    Public Property ang_astid() As Nullable(Of Integer)
        Get
            Return Me._ang_astid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ang_astid.Equals(value) = False) Then
                If Me._tblAngehoerigenBeziehung.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ang_astid = value
                Me.SendPropertyChanged("ang_astid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_jusid", DbType:="Int")> _
    Public Property ang_jusid() As Nullable(Of Integer)
        Get
            Return Me._ang_jusid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' No association in this class uses ang_jusid, ang_spfID or ang_vozid, so their
            ' setters write the key without any reference check.
            If (Me._ang_jusid.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ang_jusid = value
                Me.SendPropertyChanged("ang_jusid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_spfID", DbType:="Int")> _
    Public Property ang_spfID() As Nullable(Of Integer)
        Get
            Return Me._ang_spfID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ang_spfID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ang_spfID = value
                Me.SendPropertyChanged("ang_spfID")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_patid", DbType:="Int NOT NULL")> _
    Public Property ang_patid() As Integer
        Get
            Return Me._ang_patid
        End Get
        Set(ByVal value As Integer)
            If ((Me._ang_patid = value) = False) Then
                ' Same guard as for the person key: after tblPatienten is loaded or assigned,
                ' ang_patid may only change by assigning a different patient.
                If Me._tblPatienten.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ang_patid = value
                Me.SendPropertyChanged("ang_patid")
            End If
        End Set
    End Property

    <Column(Storage:="_ang_vozid", DbType:="Int")> _
    Public Property ang_vozid() As Nullable(Of Integer)
        Get
            Return Me._ang_vozid
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ang_vozid.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ang_vozid = value
                Me.SendPropertyChanged("ang_vozid")
            End If
        End Set
    End Property

    <Column(Storage:="_angKommentar", DbType:="VarChar(8000)")> _
    Public Property angKommentar() As String
        Get
            Return Me._angKommentar
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals handles Nothing on either side, so comparing against an
            ' unset comment does not throw.
            If (String.Equals(Me._angKommentar, value) = False) Then
                Me.SendPropertyChanging()
                Me._angKommentar = value
                Me.SendPropertyChanged("angKommentar")
            End If
        End Set
    End Property

    <Column(Storage:="_angaktiv", DbType:="Bit")> _
    Public Property angaktiv() As Nullable(Of Boolean)
        Get
            Return Me._angaktiv
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._angaktiv.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._angaktiv = value
                Me.SendPropertyChanged("angaktiv")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many side: holds the tblEventsPersons rows whose evp_angid equals this row's angid.
    ''' </summary>
    <Association(Name:="tblAngehoerige_tblEventsPersons", Storage:="_tblEventsPersons", ThisKey:="angid", OtherKey:="evp_angid")> _
    Public Property tblEventsPersons() As EntitySet(Of tblEventsPersons)
        Get
            Return Me._tblEventsPersons
        End Get
        Set(ByVal value As EntitySet(Of tblEventsPersons))
            ' Assign replaces the contents of the existing set instead of swapping the instance,
            ' so the attach and detach callbacks still fire for the items.
            Me._tblEventsPersons.Assign(value)
        End Set
    End Property

    <Association(Name:="tblPatienten_tblAngehoerige", Storage:="_tblPatienten", ThisKey:="ang_patid", OtherKey:="patid", IsForeignKey:=True)> _
    Public Property tblPatienten() As tblPatienten
        Get
            Return Me._tblPatienten.Entity
        End Get
        Set(ByVal value As tblPatienten)
            ' The old patient is captured before the reference is overwritten so this row can be
            ' taken out of its collection.
            Dim previousValue As tblPatienten = Me._tblPatienten.Entity
            ' The OrElse lets the body run even for an equal value when the reference was never
            ' loaded or assigned; for example, assigning Nothing to a fresh row still marks it
            ' assigned and sets ang_patid to 0.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblPatienten.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' Clearing the reference before Remove means that any callback which sets this
                    ' property back to Nothing finds it already Nothing and assigned, so it
                    ' returns without repeating this work.
                    Me._tblPatienten.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblPatienten.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Joining the new patient's collection and copying patid keeps both sides and
                    ' the key aligned; assigning a patient whose patid is still 0 copies 0.
                    value.tblAngehoerige.Add(Me)
                    Me._ang_patid = value.patid
                Else
                    ' CType(Nothing, Integer) is 0, the only "no patient" value the non-nullable
                    ' key can hold.
                    Me._ang_patid = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("tblPatienten")
            End If
        End Set
    End Property

    <Association(Name:="tblpersonen_tblAngehoerige", Storage:="_tblpersonen", ThisKey:="ang_Perid", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If ((value Is Nothing) = False) Then
                    value.tblAngehoerige.Add(Me)
                    ' The key mirrors perid when a person is set and becomes an empty Nullable
                    ' when cleared.
                    Me._ang_Perid = New Nullable(Of Integer)(value.perid)
                Else
                    Me._ang_Perid = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property

    <Association(Name:="tblAngehoerigenBeziehung_tblAngehoerige", Storage:="_tblAngehoerigenBeziehung", ThisKey:="ang_astid", OtherKey:="astid", IsForeignKey:=True)> _
    Public Property tblAngehoerigenBeziehung() As tblAngehoerigenBeziehung
        Get
            Return Me._tblAngehoerigenBeziehung.Entity
        End Get
        Set(ByVal value As tblAngehoerigenBeziehung)
            Dim previousValue As tblAngehoerigenBeziehung = Me._tblAngehoerigenBeziehung.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblAngehoerigenBeziehung.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' Remove calls detach_tblAngehoerige on the old relationship, which sets this
                    ' property to Nothing; as Entity is already Nothing and assigned, the check
                    ' above fails and the call ends there.
                    Me._tblAngehoerigenBeziehung.Entity = Nothing
                    previousValue.tblAngehoerige.Remove(Me)
                End If
                Me._tblAngehoerigenBeziehung.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Add calls attach_tblAngehoerige on the new relationship, which assigns this
                    ' property to value again; Entity already equals value and is assigned, so no
                    ' recursion follows.
                    value.tblAngehoerige.Add(Me)
                    Me._ang_astid = New Nullable(Of Integer)(value.astid)
                Else
                    Me._ang_astid = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("tblAngehoerigenBeziehung")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the event; it is
        ' Nothing when no handler is attached, and then the event is not raised.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' Unlike the changing event, a new argument object carrying the property's name is
            ' built for each call.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_tblEventsPersons(ByVal entity As tblEventsPersons)
        ' Raising PropertyChanging first reports this relative as modified before its collection
        ' changes.
        Me.SendPropertyChanging()
        ' The child's own setter then updates its key and adds it to this relative's set.
        entity.tblAngehoerige = Me
    End Sub

    Private Sub detach_tblEventsPersons(ByVal entity As tblEventsPersons)
        Me.SendPropertyChanging()
        ' Clearing the child's reference also lets its setter reset its foreign key.
        entity.tblAngehoerige = Nothing
    End Sub
End Class

''' <summary>
''' Lookup table of relationship kinds; each row owns the relatives whose ang_astid matches its
''' astid.
''' </summary>
<Table(Name:="dbo.tblAngehoerigenBeziehung")> _
Public Class tblAngehoerigenBeziehung
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared across all rows of this type, with the same empty property name as in tblAngehoerige.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _astid As Integer

    Private _astText As String

    Private _astaktiv As Nullable(Of Boolean)

    Private _tblAngehoerige As EntitySet(Of tblAngehoerige)

    Public Sub New()
        MyBase.New()
        ' The callbacks keep each relative's tblAngehoerigenBeziehung reference and ang_astid key
        ' in step with membership in this set.
        Me._tblAngehoerige = New EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
    End Sub

    ''' <summary>
    ''' The identity key is assigned by the database and synced back after insert, so relatives
    ''' added before submit get their ang_astid through the association.
    ''' </summary>
    <Column(Storage:="_astid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property astid() As Integer
        Get
            Return Me._astid
        End Get
        Set(ByVal value As Integer)
            If ((Me._astid = value) = False) Then
                Me.SendPropertyChanging()
                Me._astid = value
                Me.SendPropertyChanged("astid")
            End If
        End Set
    End Property

    <Column(Storage:="_astText", DbType:="VarChar(255)")> _
    Public Property astText() As String
        Get
            Return Me._astText
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._astText, value) = False) Then
                Me.SendPropertyChanging()
                Me._astText = value
                Me.SendPropertyChanged("astText")
            End If
        End Set
    End Property

    <Column(Storage:="_astaktiv", DbType:="Bit")> _
    Public Property astaktiv() As Nullable(Of Boolean)
        Get
            Return Me._astaktiv
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._astaktiv.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._astaktiv = value
                Me.SendPropertyChanged("astaktiv")
            End If
        End Set
    End Property

    <Association(Name:="tblAngehoerigenBeziehung_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="astid", OtherKey:="ang_astid")> _
    Public Property tblAngehoerige() As EntitySet(Of tblAngehoerige)
        Get
            Return Me._tblAngehoerige
        End Get
        Set(ByVal value As EntitySet(Of tblAngehoerige))
            ' Assign reuses the existing set, so each added or removed relative passes through the
            ' attach or detach callback.
            Me._tblAngehoerige.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
        ' Notifies before the relative is linked, so the tracker sees this row change first.
        Me.SendPropertyChanging()
        ' The relative's setter adds it to this set and copies astid into ang_astid; the repeated
        ' Add that this triggers ends at its equality check.
        entity.tblAngehoerigenBeziehung = Me
    End Sub

    Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging()
        ' Through the relative's setter, this also clears its ang_astid to an empty value.
        entity.tblAngehoerigenBeziehung = Nothing
    End Sub
End Class
