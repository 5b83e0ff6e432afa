' Maps two SQL tables to LINQ to SQL entity classes: events (dbo.tblEvents) and the rows that link
' persons to them (dbo.tblEventsPersons). Each column setter returns early when the value is
' unchanged. Otherwise it raises PropertyChanging before the write and PropertyChanged after it,
' so the DataContext change tracker and any bound UI see every edit. A raw foreign-key id can only
' be set while its EntityRef holds no loaded or assigned entity; after that, the association
' property must be used, because it updates the related entity's collection and the id together.
' tblEvents owns an EntitySet of link rows whose attach/detach callbacks set each row's tblEvents
' back-reference, so adding a row on either side keeps both sides consistent.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports galroTix

''' <summary>
''' Each instance is one row of dbo.tblEventsPersons. evp_perID is the only required foreign key
''' (Int NOT NULL); the other four foreign-key columns are nullable, and their association setters
''' can store Nothing in them.
''' </summary>
<Table(Name:="dbo.tblEventsPersons")> _
Public Class tblEventsPersons
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Shared across all instances and reused for every PropertyChanging raise. Because its
    ''' property name is empty, a PropertyChanging listener cannot tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field for the identity primary key; the database supplies it on insert.
    ''' </summary>
    Private _evpid As Integer

    Private _evp_perID As Integer

    Private _evp_evtid As System.Nullable(Of Integer)

    Private _evp_angid As System.Nullable(Of Integer)

    Private _evpZugesagtAm As System.Nullable(Of Date)

    Private _evpUser As String

    Private _evp_fdiid As System.Nullable(Of Integer)

    Private _evpAbgesagtAm As System.Nullable(Of Date)

    Private _evpTeilgenommen As System.Nullable(Of Boolean)

    Private _evpBemerkung As String

    Private _evp_mitid As System.Nullable(Of Integer)

    ''' <summary>
    ''' EntityRef is a structure whose default value holds no entity and reports
    ''' HasLoadedOrAssignedValue as False.
    ''' </summary>
    Private _tblAngehoerige As EntityRef(Of tblAngehoerige)

    Private _tblfachdienste As EntityRef(Of tblfachdienste)

    Private _tblMitarbeiter As EntityRef(Of tblMitarbeiter)

    Private _tblpersonen As EntityRef(Of tblpersonen)

    Private _tblEvents As EntityRef(Of tblEvents)

    ''' <summary>
    ''' Resets every EntityRef to its empty default. While a ref reports HasLoadedOrAssignedValue
    ''' False, the matching raw id setter is allowed; loading or assigning the related entity closes
    ''' that door.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._tblAngehoerige = CType(Nothing, EntityRef(Of tblAngehoerige))
        Me._tblfachdienste = CType(Nothing, EntityRef(Of tblfachdienste))
        Me._tblMitarbeiter = CType(Nothing, EntityRef(Of tblMitarbeiter))
        Me._tblpersonen = CType(Nothing, EntityRef(Of tblpersonen))
        Me._tblEvents = CType(Nothing, EntityRef(Of tblEvents))
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert makes the context copy the generated identity back into
    ''' this field after the insert is submitted.
    ''' </summary>
    <Column(Storage:="_evpid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property evpid() As Integer
        Get
            Return Me._evpid
        End Get
        Set(ByVal value As Integer)
            ' Equal values return without raising either event, so writing the current value again
            ' is not reported as a change.
            If ((Me._evpid = value) = False) Then
                Me.SendPropertyChanging()
                Me._evpid = value
                Me.SendPropertyChanged("evpid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With UpdateCheck.WhenChanged, this column joins the optimistic concurrency check of an
    ''' UPDATE only when it has been modified.
    ''' </summary>
    <Column(Storage:="_evp_perID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evp_perID() As Integer
        Get
            Return Me._evp_perID
        End Get
        Set(ByVal value As Integer)
            If ((Me._evp_perID = value) = False) Then
                ' Once the person entity is loaded or assigned, changing the id alone would leave
                ' the id and tblpersonen pointing at different rows, so the setter throws. To
                ' change the person, assign tblpersonen instead.
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._evp_perID = value
                Me.SendPropertyChanged("evp_perID")
            End If
        End Set
    End Property

    <Column(Storage:="_evp_evtid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evp_evtid() As System.Nullable(Of Integer)
        Get
            Return Me._evp_evtid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so setting Nothing twice raises
            ' no events. Going from Nothing to 5 counts as a change.
            If (Me._evp_evtid.Equals(value) = False) Then
                If Me._tblEvents.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._evp_evtid = value
                Me.SendPropertyChanged("evp_evtid")
            End If
        End Set
    End Property

    <Column(Storage:="_evp_angid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evp_angid() As System.Nullable(Of Integer)
        Get
            Return Me._evp_angid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._evp_angid.Equals(value) = False) Then
                If Me._tblAngehoerige.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._evp_angid = value
                Me.SendPropertyChanged("evp_angid")
            End If
        End Set
    End Property

    <Column(Storage:="_evpZugesagtAm", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evpZugesagtAm() As System.Nullable(Of Date)
        Get
            Return Me._evpZugesagtAm
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Plain data column with no association, so there is no foreign-key guard before the
            ' write.
            If (Me._evpZugesagtAm.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._evpZugesagtAm = value
                Me.SendPropertyChanged("evpZugesagtAm")
            End If
        End Set
    End Property

    <Column(Storage:="_evpUser", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evpUser() As String
        Get
            Return Me._evpUser
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares ordinally and accepts Nothing on either side. For
            ' example, "abc" to "ABC" counts as a change, while Nothing to Nothing does not.
            If (String.Equals(Me._evpUser, value) = False) Then
                Me.SendPropertyChanging()
                Me._evpUser = value
                Me.SendPropertyChanged("evpUser")
            End If
        End Set
    End Property

    <Column(Storage:="_evp_fdiid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evp_fdiid() As System.Nullable(Of Integer)
        Get
            Return Me._evp_fdiid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._evp_fdiid.Equals(value) = False) Then
                If Me._tblfachdienste.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._evp_fdiid = value
                Me.SendPropertyChanged("evp_fdiid")
            End If
        End Set
    End Property

    <Column(Storage:="_evpAbgesagtAm", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evpAbgesagtAm() As System.Nullable(Of Date)
        Get
            Return Me._evpAbgesagtAm
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._evpAbgesagtAm.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._evpAbgesagtAm = value
                Me.SendPropertyChanged("evpAbgesagtAm")
            End If
        End Set
    End Property

    <Column(Storage:="_evpTeilgenommen", DbType:="Bit", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evpTeilgenommen() As System.Nullable(Of Boolean)
        Get
            Return Me._evpTeilgenommen
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._evpTeilgenommen.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._evpTeilgenommen = value
                Me.SendPropertyChanged("evpTeilgenommen")
            End If
        End Set
    End Property

    <Column(Storage:="_evpBemerkung", DbType:="VarChar(2000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evpBemerkung() As String
        Get
            Return Me._evpBemerkung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._evpBemerkung, value) = False) Then
                Me.SendPropertyChanging()
                Me._evpBemerkung = value
                Me.SendPropertyChanged("evpBemerkung")
            End If
        End Set
    End Property

    <Column(Storage:="_evp_mitid", DbType:="Int", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evp_mitid() As System.Nullable(Of Integer)
        Get
            Return Me._evp_mitid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._evp_mitid.Equals(value) = False) Then
                If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._evp_mitid = value
                Me.SendPropertyChanged("evp_mitid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links evp_angid on this row to angid on the related entity. The setter keeps three things in
    ''' step: this EntityRef, the related entity's tblEventsPersons collection and the raw evp_angid
    ''' id.
    ''' </summary>
    <Association(Name:="tblAngehoerige_tblEventsPersons", Storage:="_tblAngehoerige", ThisKey:="evp_angid", OtherKey:="angid", IsForeignKey:=True)> _
    Public Property tblAngehoerige() As tblAngehoerige
        Get
            Return Me._tblAngehoerige.Entity
        End Get
        Set(ByVal value As tblAngehoerige)
            Dim previousValue As tblAngehoerige = Me._tblAngehoerige.Entity
            ' The second condition lets the first assignment through even when both values are
            ' Nothing. That assignment still marks the ref as assigned, which then blocks the raw
            ' id setter.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblAngehoerige.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The ref is emptied before the old parent's collection is told to remove this
                    ' row. A callback that sets this property back to Nothing then finds nothing
                    ' to change and returns.
                    Me._tblAngehoerige.Entity = Nothing
                    previousValue.tblEventsPersons.Remove(Me)
                End If
                Me._tblAngehoerige.Entity = value
                If (value Is Nothing) Then
                    ' Writes the field directly rather than through evp_angid. The ref now holds
                    ' an assigned value, so the public id setter would throw.
                    Me._evp_angid = Nothing
                Else
                    value.tblEventsPersons.Add(Me)
                    ' Copies the key from the new parent so that the raw id matches the assigned
                    ' entity.
                    Me._evp_angid = value.angid
                End If
                Me.SendPropertyChanged("tblAngehoerige")
            End If
        End Set
    End Property

    <Association(Name:="tblfachdienste_tblEventsPersons", Storage:="_tblfachdienste", ThisKey:="evp_fdiid", OtherKey:="fdiid", IsForeignKey:=True)> _
    Public Property tblfachdienste() As tblfachdienste
        Get
            Return Me._tblfachdienste.Entity
        End Get
        Set(ByVal value As tblfachdienste)
            Dim previousValue As tblfachdienste = Me._tblfachdienste.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblfachdienste.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblfachdienste.Entity = Nothing
                    previousValue.tblEventsPersons.Remove(Me)
                End If
                Me._tblfachdienste.Entity = value
                If (value Is Nothing) Then
                    ' Same direct field write as for evp_angid: the public evp_fdiid setter would
                    ' throw because the ref has just been assigned.
                    Me._evp_fdiid = Nothing
                Else
                    value.tblEventsPersons.Add(Me)
                    Me._evp_fdiid = value.fdiid
                End If
                Me.SendPropertyChanged("tblfachdienste")
            End If
        End Set
    End Property

    <Association(Name:="tblMitarbeiter_tblEventsPersons", Storage:="_tblMitarbeiter", ThisKey:="evp_mitid", OtherKey:="mitid", IsForeignKey:=True)> _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set(ByVal value As tblMitarbeiter)
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblMitarbeiter.Entity = Nothing
                    previousValue.tblEventsPersons.Remove(Me)
                End If
                Me._tblMitarbeiter.Entity = value
                If (value Is Nothing) Then
                    ' The public evp_mitid setter would reject this write for the same reason, so
                    ' the backing field is set directly.
                    Me._evp_mitid = Nothing
                Else
                    value.tblEventsPersons.Add(Me)
                    Me._evp_mitid = value.mitid
                End If
                Me.SendPropertyChanged("tblMitarbeiter")
            End If
        End Set
    End Property

    <Association(Name:="tblpersonen_tblEventsPersons", Storage:="_tblpersonen", ThisKey:="evp_perID", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblEventsPersons.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If (value Is Nothing) Then
                    ' evp_perID is a non-nullable Integer, so Nothing here stores 0. Clearing the
                    ' person therefore leaves evp_perID = 0, not a database NULL.
                    Me._evp_perID = Nothing
                Else
                    value.tblEventsPersons.Add(Me)
                    Me._evp_perID = value.perid
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Receives the value evpName last computed. The getter recomputes it on every read, so this
    ''' field does not stand in for a fresh lookup.
    ''' </summary>
    Private _evpName As String
    ''' <summary>
    ''' Not mapped with a Column or Association attribute, so it is never written to the database. A
    ''' new DataContext is created on each read. Reading tblpersonen may itself trigger deferred
    ''' loading through the owning context. When that yields Nothing, the person is looked up by
    ''' evp_perID in the new context, and FirstOrDefault returns Nothing if no row matches (for
    ''' example, evp_perID = 0 after the person was cleared). The found person, or Nothing, is
    ''' passed to GetShowNameByPerson.
    ''' </summary>
    Public ReadOnly Property evpName As String
        Get
            Dim ctx As New EventManagementContextDataContext
            Dim pers = If(tblpersonen Is Nothing, (From p In ctx.tblpersonen Where p.perid = Me._evp_perID).FirstOrDefault, Me.tblpersonen)
            _evpName = GetShowNameByPerson(pers)
            Return _evpName
        End Get
    End Property
    ''' <summary>
    ''' This row is the foreign-key side of the event relationship: evp_evtid matches evtid on
    ''' tblEvents, whose EntitySet is the other side.
    ''' </summary>
    <Association(Name:="tblEvents_tblEventsPersons", Storage:="_tblEvents", ThisKey:="evp_evtid", OtherKey:="evtid", IsForeignKey:=True)> _
    Public Property tblEvents() As tblEvents
        Get
            Return Me._tblEvents.Entity
        End Get
        Set(ByVal value As tblEvents)
            Dim previousValue As tblEvents = Me._tblEvents.Entity
            ' Also re-entered from tblEvents' attach/detach callbacks. When the value already
            ' matches and the ref is assigned, the condition is false, which ends the round trip.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblEvents.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The ref is cleared before Remove runs. The event's detach callback then sets
                    ' this property to Nothing. On that re-entry, previousValue and value are both
                    ' Nothing and the ref counts as assigned, so the setter exits without
                    ' recursing.
                    Me._tblEvents.Entity = Nothing
                    previousValue.tblEventsPersons.Remove(Me)
                End If
                Me._tblEvents.Entity = value
                If (value Is Nothing) Then
                    ' evp_evtid is nullable, so detaching from an event stores a true NULL, unlike
                    ' evp_perID.
                    Me._evp_evtid = Nothing
                Else
                    value.tblEventsPersons.Add(Me)
                    ' For example, assigning an event whose evtid is 12 leaves evp_evtid = 12.
                    Me._evp_evtid = value.evtid
                End If
                Me.SendPropertyChanged("tblEvents")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before each change, always with the shared empty-name args.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a subclass can intercept or suppress the notifications that every setter
    ''' sends.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Each instance is one row of dbo.tblEvents and is the parent side of the link rows. Its column
''' setters follow the same compare-then-notify pattern as tblEventsPersons.
''' </summary>
<Table(Name:="dbo.tblEvents")> _
Public Class tblEvents
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Shared empty-name args, reused for every PropertyChanging raise on events.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _evtid As Integer

    Private _evtText As String

    ''' <summary>
    ''' Non-nullable; a new instance holds the default Date value until one is assigned.
    ''' </summary>
    Private _evtDate As Date

    Private _evtOrt As String

    Private _evtBemerkung As String

    Private _evtUser As String

    ''' <summary>
    ''' Collection of the link rows that belong to this event. It is created once in the constructor
    ''' and never replaced, so the callbacks wired there stay in effect.
    ''' </summary>
    Private _tblEventsPersons As EntitySet(Of tblEventsPersons)

    Public Sub New()
        MyBase.New()
        ' Wires the attach and detach callbacks. From then on, Add and Remove on the set update
        ' each row's tblEvents and evp_evtid.
        Me._tblEventsPersons = New EntitySet(Of tblEventsPersons)(AddressOf Me.attach_tblEventsPersons, AddressOf Me.detach_tblEventsPersons)
    End Sub

    <Column(Storage:="_evtid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property evtid() As Integer
        Get
            Return Me._evtid
        End Get
        Set(ByVal value As Integer)
            If ((Me._evtid = value) = False) Then
                Me.SendPropertyChanging()
                Me._evtid = value
                Me.SendPropertyChanged("evtid")
            End If
        End Set
    End Property

    <Column(Storage:="_evtText", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evtText() As String
        Get
            Return Me._evtText
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._evtText, value) = False) Then
                Me.SendPropertyChanging()
                Me._evtText = value
                Me.SendPropertyChanged("evtText")
            End If
        End Set
    End Property

    <Column(Storage:="_evtDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evtDate() As Date
        Get
            Return Me._evtDate
        End Get
        Set(ByVal value As Date)
            If ((Me._evtDate = value) = False) Then
                Me.SendPropertyChanging()
                Me._evtDate = value
                Me.SendPropertyChanged("evtDate")
            End If
        End Set
    End Property

    <Column(Storage:="_evtOrt", DbType:="VarChar(2000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evtOrt() As String
        Get
            Return Me._evtOrt
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._evtOrt, value) = False) Then
                Me.SendPropertyChanging()
                Me._evtOrt = value
                Me.SendPropertyChanged("evtOrt")
            End If
        End Set
    End Property

    <Column(Storage:="_evtBemerkung", DbType:="VarChar(2000)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evtBemerkung() As String
        Get
            Return Me._evtBemerkung
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._evtBemerkung, value) = False) Then
                Me.SendPropertyChanging()
                Me._evtBemerkung = value
                Me.SendPropertyChanged("evtBemerkung")
            End If
        End Set
    End Property

    <Column(Storage:="_evtUser", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property evtUser() As String
        Get
            Return Me._evtUser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._evtUser, value) = False) Then
                Me.SendPropertyChanging()
                Me._evtUser = value
                Me.SendPropertyChanged("evtUser")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No IsForeignKey here: this is the collection side, and the key is stored in evp_evtid on
    ''' each link row.
    ''' </summary>
    <Association(Name:="tblEvents_tblEventsPersons", Storage:="_tblEventsPersons", ThisKey:="evtid", OtherKey:="evp_evtid")> _
    Public Property tblEventsPersons() As EntitySet(Of tblEventsPersons)
        Get
            Return Me._tblEventsPersons
        End Get
        Set(ByVal value As EntitySet(Of tblEventsPersons))
            ' Assign loads the given rows into the existing set instead of swapping in the passed
            ' object, so the attach/detach callbacks remain attached.
            Me._tblEventsPersons.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Called when a row joins the set. It raises PropertyChanging on the event, then sets the
    ''' row's back-reference through its tblEvents setter, which also copies this evtid into the
    ''' row's evp_evtid.
    ''' </summary>
    Private Sub attach_tblEventsPersons(ByVal entity As tblEventsPersons)
        Me.SendPropertyChanging()
        entity.tblEvents = Me
    End Sub

    ''' <summary>
    ''' Called when a row leaves the set. Setting the row's tblEvents to Nothing also sets its
    ''' nullable evp_evtid to Nothing.
    ''' </summary>
    Private Sub detach_tblEventsPersons(ByVal entity As tblEventsPersons)
        Me.SendPropertyChanging()
        entity.tblEvents = Nothing
    End Sub
End Class
