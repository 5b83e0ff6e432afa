''' <summary>
''' A staff member: the person that mit_perid points at, and the date until which the member
''' is in the team (mitaktivbis, Nothing while still in it).
''' </summary>
<Table(Name:="dbo.tblMitarbeiter")> _
Public Class tblMitarbeiter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' As in tblTexte, one empty-named changing args object is shared by every instance and
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _mitid As Integer

    Private _mit_perid As Integer

    Private _mitaktivbis As System.Nullable(Of Date)

    ''' <summary>
    ''' The constructor leaves the EntityRef at its default. HasLoadedOrAssignedValue is False until
    ''' the person is loaded or assigned.
    ''' </summary>
    Private _tblpersonen As EntityRef(Of tblpersonen)

    Private _tblEventsPersons As EntitySet(Of tblEventsPersons)

    Private _tblPatienten As EntitySet(Of tblPatienten)

    Public Sub New()
        MyBase.New()
        Me._tblpersonen = CType(Nothing, EntityRef(Of tblpersonen))
        ' The attach and detach callbacks run when items are added to or removed from the sets.
        ' They set or clear each item's tblMitarbeiter back-reference, which keeps both sides of
        ' the association in step.
        Me._tblEventsPersons = New EntitySet(Of tblEventsPersons)(AddressOf Me.attach_tblEventsPersons, AddressOf Me.detach_tblEventsPersons)
        Me._tblPatienten = New EntitySet(Of tblPatienten)(AddressOf Me.attach_tblPatienten, AddressOf Me.detach_tblPatienten)
    End Sub

    <Column(Storage:="_mitid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property mitid() As Integer
        Get
            Return Me._mitid
        End Get
        Set(ByVal value As Integer)
            If ((Me._mitid = value) = False) Then
                Me.SendPropertyChanging()
                Me._mitid = value
                Me.SendPropertyChanged("mitid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With WhenChanged, the original value joins the UPDATE's WHERE clause only when this instance
    ''' changed mit_perid. A concurrent edit of this column conflicts only in that case.
    ''' </summary>
    <Column(Storage:="_mit_perid", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mit_perid() As Integer
        Get
            Return Me._mit_perid
        End Get
        Set(ByVal value As Integer)
            If ((Me._mit_perid = value) = False) Then
                ' Once the person is loaded or assigned, the raw key may not diverge from it.
                ' Change the person through the tblpersonen property instead, which writes
                ' _mit_perid itself.
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._mit_perid = value
                Me.SendPropertyChanged("mit_perid")
            End If
        End Set
    End Property

    <Column(Storage:="_mitaktivbis", DbType:="DateTime", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property mitaktivbis() As System.Nullable(Of Date)
        Get
            Return Me._mitaktivbis
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals compares both HasValue and the value. Nothing to Nothing is no
            ' change, while Nothing to a date, or a date to Nothing, is a change.
            If (Me._mitaktivbis.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._mitaktivbis = value
                Me.SendPropertyChanged("mitaktivbis")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as the child that holds mit_perid. The setter below keeps the
    ''' key, this reference and the person's tblMitarbeiter set in agreement.
    ''' </summary>
    <Association(Name:="tblpersonen_tblMitarbeiter", Storage:="_tblpersonen", ThisKey:="mit_perid", OtherKey:="perid", IsForeignKey:=True)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            ' The second test lets the first assignment through even when value equals the current
            ' Entity, for example Nothing before anything was loaded. The reference then counts as
            ' assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Entity is cleared before the removal. If removing from the old person's set
                    ' calls back into this setter, it finds the reference already Nothing and
                    ' assigned, so it does nothing instead of recursing.
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblMitarbeiter.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If (value Is Nothing) Then
                    ' For an Integer, Nothing is 0, so detaching the person leaves mit_perid at 0.
                    ' The field is written directly, so only the tblpersonen notice is raised, not
                    ' a mit_perid one.
                    Me._mit_perid = Nothing
                Else
                    value.tblMitarbeiter.Add(Me)
                    ' The key is copied from value.perid at the moment of assignment.
                    Me._mit_perid = value.perid
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property

    <Association(Name:="tblMitarbeiter_tblEventsPersons", Storage:="_tblEventsPersons", ThisKey:="mitid", OtherKey:="evp_mitid")> _
    Public Property tblEventsPersons() As EntitySet(Of tblEventsPersons)
        Get
            Return Me._tblEventsPersons
        End Get
        Set(ByVal value As EntitySet(Of tblEventsPersons))
            ' Assign replaces the contents of the existing set with those of value and runs detach
            ' and attach for the items involved. The EntitySet object itself is kept.
            Me._tblEventsPersons.Assign(value)
        End Set
    End Property

    <Association(Name:="tblMitarbeiter_tblPatienten", Storage:="_tblPatienten", ThisKey:="mitid", OtherKey:="pat_mitid")> _
    Public Property tblPatienten() As EntitySet(Of tblPatienten)
        Get
            Return Me._tblPatienten
        End Get
        Set(ByVal value As EntitySet(Of tblPatienten))
            Me._tblPatienten.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' The changing notice for this staff member comes first, so the tracker records its state
    ''' before the item's reference is set to it.
    ''' </summary>
    Private Sub attach_tblEventsPersons(ByVal entity As tblEventsPersons)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblEventsPersons(ByVal entity As tblEventsPersons)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub

    Private Sub attach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Me
    End Sub

    Private Sub detach_tblPatienten(ByVal entity As tblPatienten)
        Me.SendPropertyChanging()
        entity.tblMitarbeiter = Nothing
    End Sub
End Class

''' <summary>
''' A title that a person's per_titid points at.
''' </summary>
<Table(Name:="dbo.tbltitel")> _
Public Class tbltitel
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _titid As Integer

    Private _tblpersonen As EntitySet(Of tblpersonen)

    Public Sub New()
        MyBase.New()
        Me._tblpersonen = New EntitySet(Of tblpersonen)(AddressOf Me.attach_tblpersonen, AddressOf Me.detach_tblpersonen)
    End Sub

    <Column(Storage:="_titid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property titid() As Integer
        Get
            Return Me._titid
        End Get
        Set(ByVal value As Integer)
            If ((Me._titid = value) = False) Then
                Me.SendPropertyChanging()
                Me._titid = value
                Me.SendPropertyChanged("titid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A person's per_titid refers to this titid. Adding a person to the set runs
    ''' attach_tblpersonen, which sets that person's tbltitel.
    ''' </summary>
    <Association(Name:="tbltitel_tblpersonen", Storage:="_tblpersonen", ThisKey:="titid", OtherKey:="per_titid")> _
    Public Property tblpersonen() As EntitySet(Of tblpersonen)
        Get
            Return Me._tblpersonen
        End Get
        Set(ByVal value As EntitySet(Of tblpersonen))
            Me._tblpersonen.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_tblpersonen(ByVal entity As tblpersonen)
        Me.SendPropertyChanging()
        entity.tbltitel = Me
    End Sub

    Private Sub detach_tblpersonen(ByVal entity As tblpersonen)
        Me.SendPropertyChanging()
        entity.tbltitel = Nothing
    End Sub
End Class
