''' <summary>
''' Maps one row of dbo.tblPatienten onto a LINQ to SQL entity and keeps it linked to related
''' objects in memory. Scalar columns use the same sequence in their setters: compare, raise
''' PropertyChanging, write, raise PropertyChanged. Three foreign-key columns (pat_perid, pat_mitid,
''' pat_peridMomentan) each have a matching EntityRef and throw on a direct change once that
''' reference is loaded or assigned. The reference setters keep both ends consistent: they remove
''' this patient from the old parent's collection, add it to the new parent's collection and copy
''' the parent's key into the foreign-key field. The tblAngehoerige collection runs the other way;
''' its attach and detach callbacks point each added or removed item back at this patient.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblPatienten")> _
Public Class tblPatienten
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single shared, nameless argument object for every PropertyChanging event. Listeners only
    ''' need to know that this entity is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _patid As Integer

    Private _patNummer As String

    ''' <summary>
    ''' This field mirrors the key of _tblpersonen. The tblpersonen setter writes it directly, so
    ''' the guard in the pat_perid setter is not triggered by that path.
    ''' </summary>
    Private _pat_perid As Integer

    Private _pat_gkvid As Integer

    Private _pat_kstid As Integer

    Private _patIstWeiblich As Boolean

    ''' <summary>
    ''' A plain Date, so a new object holds Date.MinValue here until a birthday is assigned.
    ''' </summary>
    Private _patGeburtstag As Date

    Private _patErstkontakt As System.Nullable(Of Date)

    Private _patInsertUser As String

    Private _patInsertDate As System.Nullable(Of Date)

    Private _patKommentar As String

    Private _patAbgerechnet As System.Nullable(Of Boolean)

    ''' <summary>
    ''' This nullable key mirrors _tblMitarbeiter. Nothing means no linked row.
    ''' </summary>
    Private _pat_mitid As System.Nullable(Of Integer)

    Private _patErstKontaktKH As System.Nullable(Of Boolean)

    Private _pataktiv As System.Nullable(Of Boolean)

    Private _patVersichertennummer As String

    Private _patSterbedatum As System.Nullable(Of Date)

    ''' <summary>
    ''' A second key into tblpersonen, mirrored by _tblpersonen1 and kept apart from _pat_perid. One
    ''' patient can therefore point at two different tblpersonen rows.
    ''' </summary>
    Private _pat_peridMomentan As System.Nullable(Of Integer)

    Private _patSterbeKommentar As String

    Private _pat_stoid As System.Nullable(Of Integer)

    Private _pat_vmaidVV As Integer

    Private _pat_vmaidPV As Integer

    Private _patMigrationshintergrund As System.Nullable(Of Boolean)

    Private _patBemDeckblatt As String

    Private _patSterbeangaben As String

    Private _patSterbeOrtNachWunsch As System.Nullable(Of Boolean)

    Private _pat_gleid As System.Nullable(Of Integer)

    Private _patZuzahlungsBefreit As System.Nullable(Of Boolean)

    Private _pat_vinid As System.Nullable(Of Integer)

    Private _patEinnahmeZeiten As String

    Private _patAllergien As String

    Private _patAbgerechnetAm As System.Nullable(Of Date)

    Private _patZuListen As System.Nullable(Of Boolean)

    ''' <summary>
    ''' The EntitySet calls attach_tblAngehoerige and detach_tblAngehoerige whenever an item is
    ''' added to or removed from it.
    ''' </summary>
    Private _tblAngehoerige As Global.System.Data.Linq.EntitySet(Of tblAngehoerige)

    ''' <summary>
    ''' EntityRef is a structure that holds the related entity and records whether it has been
    ''' loaded or assigned. Its HasLoadedOrAssignedValue decides whether the matching key setter may
    ''' run.
    ''' </summary>
    Private _tblMitarbeiter As Global.System.Data.Linq.EntityRef(Of tblMitarbeiter)

    Private _tblpersonen As Global.System.Data.Linq.EntityRef(Of tblpersonen)

    Private _tblpersonen1 As Global.System.Data.Linq.EntityRef(Of tblpersonen)

    Public Sub New()
        MyBase.New
        ' The collection is wired to this instance's own callbacks at construction, so items added
        ' later get their back reference set.
        Me._tblAngehoerige = New Global.System.Data.Linq.EntitySet(Of tblAngehoerige)(AddressOf Me.attach_tblAngehoerige, AddressOf Me.detach_tblAngehoerige)
        ' A new EntityRef is empty, neither loaded nor assigned, so the foreign-key setters are
        ' allowed until a related entity is loaded or set.
        Me._tblMitarbeiter = New Global.System.Data.Linq.EntityRef(Of tblMitarbeiter)
        Me._tblpersonen = New Global.System.Data.Linq.EntityRef(Of tblpersonen)
        Me._tblpersonen1 = New Global.System.Data.Linq.EntityRef(Of tblpersonen)
    End Sub

    ''' <summary>
    ''' AutoSync.OnInsert makes the DataContext copy the database-generated identity into _patid
    ''' after insert. The tblAngehoerige association matches this key against ang_patid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property patid() As Integer
        Get
            Return Me._patid
        End Get
        Set(ByVal value As Integer)
            If ((Me._patid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._patid = value
                Me.SendPropertyChanged("patid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patNummer", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)> _
    Public Property patNummer() As String
        Get
            Return Me._patNummer
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and case-sensitive, and Nothing differs from an empty
            ' string, so changing only letter case still raises both events.
            If (String.Equals(Me._patNummer, value) = false) Then
                Me.SendPropertyChanging
                Me._patNummer = value
                Me.SendPropertyChanged("patNummer")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_perid", DbType:="Int NOT NULL")> _
    Public Property pat_perid() As Integer
        Get
            Return Me._pat_perid
        End Get
        Set(ByVal value As Integer)
            If ((Me._pat_perid = value)  _
                        = false) Then
                ' Once the tblpersonen reference has been loaded or assigned, changing only the
                ' raw key would put the two out of step, so
                ' ForeignKeyReferenceAlreadyHasValueException is thrown. For example, after
                ' reading patient.tblpersonen, setting pat_perid = 7 throws. Assigning
                ' patient.tblpersonen = otherPerson instead updates both.
                If Me._tblpersonen.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_perid = value
                Me.SendPropertyChanged("pat_perid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_gkvid", DbType:="Int NOT NULL")> _
    Public Property pat_gkvid() As Integer
        Get
            Return Me._pat_gkvid
        End Get
        Set(ByVal value As Integer)
            ' This class declares no association for pat_gkvid, so it changes without any
            ' reference check. The same holds for pat_kstid, pat_stoid, pat_vmaidVV, pat_vmaidPV,
            ' pat_gleid and pat_vinid.
            If ((Me._pat_gkvid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_gkvid = value
                Me.SendPropertyChanged("pat_gkvid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_kstid", DbType:="Int NOT NULL")> _
    Public Property pat_kstid() As Integer
        Get
            Return Me._pat_kstid
        End Get
        Set(ByVal value As Integer)
            If ((Me._pat_kstid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_kstid = value
                Me.SendPropertyChanged("pat_kstid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patIstWeiblich", DbType:="Bit NOT NULL")> _
    Public Property patIstWeiblich() As Boolean
        Get
            Return Me._patIstWeiblich
        End Get
        Set(ByVal value As Boolean)
            If ((Me._patIstWeiblich = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._patIstWeiblich = value
                Me.SendPropertyChanged("patIstWeiblich")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patGeburtstag", DbType:="DateTime NOT NULL")> _
    Public Property patGeburtstag() As Date
        Get
            Return Me._patGeburtstag
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at the tick count. Two values with the same clock time but a
            ' different DateTimeKind count as equal and raise no events.
            If (Date.Compare(Me._patGeburtstag, value) <> 0) Then
                Me.SendPropertyChanging
                Me._patGeburtstag = value
                Me.SendPropertyChanged("patGeburtstag")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstkontakt", DbType:="DateTime")> _
    Public Property patErstkontakt() As System.Nullable(Of Date)
        Get
            Return Me._patErstkontakt
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' An empty value equals only another empty value. Two set dates compare through
            ' Date.Equals, which also ignores DateTimeKind.
            If (Me._patErstkontakt.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patErstkontakt = value
                Me.SendPropertyChanged("patErstkontakt")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patInsertUser", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)> _
    Public Property patInsertUser() As String
        Get
            Return Me._patInsertUser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patInsertUser, value) = false) Then
                Me.SendPropertyChanging
                Me._patInsertUser = value
                Me.SendPropertyChanged("patInsertUser")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patInsertDate", DbType:="DateTime")> _
    Public Property patInsertDate() As System.Nullable(Of Date)
        Get
            Return Me._patInsertDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._patInsertDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patInsertDate = value
                Me.SendPropertyChanged("patInsertDate")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patKommentar", DbType:="VarChar(8000)")> _
    Public Property patKommentar() As String
        Get
            Return Me._patKommentar
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patKommentar, value) = false) Then
                Me.SendPropertyChanging
                Me._patKommentar = value
                Me.SendPropertyChanged("patKommentar")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAbgerechnet", DbType:="Bit")> _
    Public Property patAbgerechnet() As System.Nullable(Of Boolean)
        Get
            Return Me._patAbgerechnet
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patAbgerechnet.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patAbgerechnet = value
                Me.SendPropertyChanged("patAbgerechnet")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_mitid", DbType:="Int")> _
    Public Property pat_mitid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_mitid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._pat_mitid.Equals(value) = false) Then
                ' Same guard as for pat_perid, but tied to _tblMitarbeiter. Clearing the key to
                ' Nothing also counts as a change and is blocked once that reference is loaded or
                ' assigned.
                If Me._tblMitarbeiter.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_mitid = value
                Me.SendPropertyChanged("pat_mitid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstKontaktKH", DbType:="Bit")> _
    Public Property patErstKontaktKH() As System.Nullable(Of Boolean)
        Get
            Return Me._patErstKontaktKH
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patErstKontaktKH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patErstKontaktKH = value
                Me.SendPropertyChanged("patErstKontaktKH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pataktiv", DbType:="Bit")> _
    Public Property pataktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._pataktiv
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._pataktiv.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pataktiv = value
                Me.SendPropertyChanged("pataktiv")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patVersichertennummer", DbType:="VarChar(255)")> _
    Public Property patVersichertennummer() As String
        Get
            Return Me._patVersichertennummer
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patVersichertennummer, value) = false) Then
                Me.SendPropertyChanging
                Me._patVersichertennummer = value
                Me.SendPropertyChanged("patVersichertennummer")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbedatum", DbType:="DateTime")> _
    Public Property patSterbedatum() As System.Nullable(Of Date)
        Get
            Return Me._patSterbedatum
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._patSterbedatum.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbedatum = value
                Me.SendPropertyChanged("patSterbedatum")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_peridMomentan", DbType:="Int")> _
    Public Property pat_peridMomentan() As System.Nullable(Of Integer)
        Get
            Return Me._pat_peridMomentan
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._pat_peridMomentan.Equals(value) = false) Then
                ' This guard checks _tblpersonen1, not _tblpersonen. Loading the primary person
                ' does not block this key, and loading this one does not block pat_perid.
                If Me._tblpersonen1.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._pat_peridMomentan = value
                Me.SendPropertyChanged("pat_peridMomentan")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbeKommentar", DbType:="VarChar(1000)")> _
    Public Property patSterbeKommentar() As String
        Get
            Return Me._patSterbeKommentar
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patSterbeKommentar, value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbeKommentar = value
                Me.SendPropertyChanged("patSterbeKommentar")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_stoid", DbType:="Int")> _
    Public Property pat_stoid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_stoid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._pat_stoid.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pat_stoid = value
                Me.SendPropertyChanged("pat_stoid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidVV", DbType:="Int NOT NULL")> _
    Public Property pat_vmaidVV() As Integer
        Get
            Return Me._pat_vmaidVV
        End Get
        Set(ByVal value As Integer)
            If ((Me._pat_vmaidVV = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_vmaidVV = value
                Me.SendPropertyChanged("pat_vmaidVV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidPV", DbType:="Int NOT NULL")> _
    Public Property pat_vmaidPV() As Integer
        Get
            Return Me._pat_vmaidPV
        End Get
        Set(ByVal value As Integer)
            If ((Me._pat_vmaidPV = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_vmaidPV = value
                Me.SendPropertyChanged("pat_vmaidPV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patMigrationshintergrund", DbType:="Bit")> _
    Public Property patMigrationshintergrund() As System.Nullable(Of Boolean)
        Get
            Return Me._patMigrationshintergrund
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patMigrationshintergrund.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patMigrationshintergrund = value
                Me.SendPropertyChanged("patMigrationshintergrund")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patBemDeckblatt", DbType:="VarChar(8000)")> _
    Public Property patBemDeckblatt() As String
        Get
            Return Me._patBemDeckblatt
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patBemDeckblatt, value) = false) Then
                Me.SendPropertyChanging
                Me._patBemDeckblatt = value
                Me.SendPropertyChanged("patBemDeckblatt")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbeangaben", DbType:="VarChar(1000)")> _
    Public Property patSterbeangaben() As String
        Get
            Return Me._patSterbeangaben
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patSterbeangaben, value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbeangaben = value
                Me.SendPropertyChanged("patSterbeangaben")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patSterbeOrtNachWunsch", DbType:="Bit")> _
    Public Property patSterbeOrtNachWunsch() As System.Nullable(Of Boolean)
        Get
            Return Me._patSterbeOrtNachWunsch
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patSterbeOrtNachWunsch.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patSterbeOrtNachWunsch = value
                Me.SendPropertyChanged("patSterbeOrtNachWunsch")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_gleid", DbType:="Int")> _
    Public Property pat_gleid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_gleid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._pat_gleid.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pat_gleid = value
                Me.SendPropertyChanged("pat_gleid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patZuzahlungsBefreit", DbType:="Bit")> _
    Public Property patZuzahlungsBefreit() As System.Nullable(Of Boolean)
        Get
            Return Me._patZuzahlungsBefreit
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patZuzahlungsBefreit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patZuzahlungsBefreit = value
                Me.SendPropertyChanged("patZuzahlungsBefreit")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vinid", DbType:="Int")> _
    Public Property pat_vinid() As System.Nullable(Of Integer)
        Get
            Return Me._pat_vinid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._pat_vinid.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._pat_vinid = value
                Me.SendPropertyChanged("pat_vinid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patEinnahmeZeiten", DbType:="VarChar(255)")> _
    Public Property patEinnahmeZeiten() As String
        Get
            Return Me._patEinnahmeZeiten
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patEinnahmeZeiten, value) = false) Then
                Me.SendPropertyChanging
                Me._patEinnahmeZeiten = value
                Me.SendPropertyChanged("patEinnahmeZeiten")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAllergien", DbType:="VarChar(1000)")> _
    Public Property patAllergien() As String
        Get
            Return Me._patAllergien
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._patAllergien, value) = false) Then
                Me.SendPropertyChanging
                Me._patAllergien = value
                Me.SendPropertyChanged("patAllergien")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAbgerechnetAm", DbType:="DateTime")> _
    Public Property patAbgerechnetAm() As System.Nullable(Of Date)
        Get
            Return Me._patAbgerechnetAm
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._patAbgerechnetAm.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patAbgerechnetAm = value
                Me.SendPropertyChanged("patAbgerechnetAm")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patZuListen", DbType:="Bit")> _
    Public Property patZuListen() As System.Nullable(Of Boolean)
        Get
            Return Me._patZuListen
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._patZuListen.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._patZuListen = value
                Me.SendPropertyChanged("patZuListen")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPatienten_tblAngehoerige", Storage:="_tblAngehoerige", ThisKey:="patid", OtherKey:="ang_patid")> _
    Public Property tblAngehoerige() As Global.System.Data.Linq.EntitySet(Of tblAngehoerige)
        Get
            ' The getter always returns the same EntitySet instance created in the constructor.
            Return Me._tblAngehoerige
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of tblAngehoerige))
            ' Assign copies the items of value into the existing EntitySet instead of replacing
            ' the field. The callbacks wired up in the constructor therefore stay in place.
            Me._tblAngehoerige.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblMitarbeiter_tblPatienten", Storage:="_tblMitarbeiter", ThisKey:="pat_mitid", OtherKey:="mitid", IsForeignKey:=true)> _
    Public Property tblMitarbeiter() As tblMitarbeiter
        Get
            Return Me._tblMitarbeiter.Entity
        End Get
        Set(ByVal value As tblMitarbeiter)
            ' Reading Entity may trigger a deferred load of the current row when the reference has
            ' not been loaded yet.
            Dim previousValue As tblMitarbeiter = Me._tblMitarbeiter.Entity
            ' The setter proceeds when the value differs, or when nothing has been loaded or
            ' assigned yet. Because of that second test, even assigning Nothing on a fresh object
            ' marks the reference as assigned, and pat_mitid can no longer be set directly
            ' afterwards.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblMitarbeiter.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before the patient leaves the old collection. If
                    ' that removal calls back into this setter with Nothing, the stored value is
                    ' already Nothing and the reference counts as assigned, so the nested call
                    ' does nothing.
                    Me._tblMitarbeiter.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblMitarbeiter.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Adding to the new row's tblPatienten keeps the reverse collection in step.
                    ' The key is then copied straight into _pat_mitid, bypassing the pat_mitid
                    ' setter, which would throw now that the reference is assigned. Example:
                    ' assigning a row with mitid 12 leaves pat_mitid = 12, and only a
                    ' "tblMitarbeiter" change event is raised.
                    value.tblPatienten.Add(Me)
                    Me._pat_mitid = value.mitid
                Else
                    ' The key is nullable, so clearing the reference makes pat_mitid read Nothing.
                    Me._pat_mitid = Nothing
                End If
                Me.SendPropertyChanged("tblMitarbeiter")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten", Storage:="_tblpersonen", ThisKey:="pat_perid", OtherKey:="perid", IsForeignKey:=true)> _
    Public Property tblpersonen() As tblpersonen
        Get
            Return Me._tblpersonen.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblpersonen.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._tblpersonen.Entity = Nothing
                    previousValue.tblPatienten.Remove(Me)
                End If
                Me._tblpersonen.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.tblPatienten.Add(Me)
                    ' The key is written to the field directly for the same reason as in the
                    ' tblMitarbeiter setter.
                    Me._pat_perid = value.perid
                Else
                    ' _pat_perid is a plain Integer, so assigning Nothing stores 0. After the
                    ' person is removed, pat_perid reads 0 rather than an empty value.
                    Me._pat_perid = Nothing
                End If
                Me.SendPropertyChanged("tblpersonen")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblpersonen_tblPatienten1", Storage:="_tblpersonen1", ThisKey:="pat_peridMomentan", OtherKey:="perid", IsForeignKey:=true)> _
    Public Property tblpersonen1() As tblpersonen
        Get
            Return Me._tblpersonen1.Entity
        End Get
        Set(ByVal value As tblpersonen)
            Dim previousValue As tblpersonen = Me._tblpersonen1.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblpersonen1.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._tblpersonen1.Entity = Nothing
                    ' This uses the second collection on tblpersonen, tblPatienten1, so this link
                    ' is tracked apart from the primary one. The same person can list this patient
                    ' in both collections when both keys point at them.
                    previousValue.tblPatienten1.Remove(Me)
                End If
                Me._tblpersonen1.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.tblPatienten1.Add(Me)
                    Me._pat_peridMomentan = value.perid
                Else
                    ' Here the key is nullable, so clearing the reference leaves pat_peridMomentan
                    ' as Nothing, whereas pat_perid falls to 0.
                    Me._pat_peridMomentan = Nothing
                End If
                Me.SendPropertyChanged("tblpersonen1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before any column or reference changes. The DataContext uses it to snapshot original
    ''' values for this patient.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Skips raising when the hidden PropertyChangingEvent delegate is Nothing, that is, when
        ' no handler is attached.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Allocates event arguments only when someone listens. The name passed is the property's
        ' own name, including the reference properties.
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when an item is added to tblAngehoerige. It raises PropertyChanging
    ''' on this patient first, so the change tracker records the patient before the relationship
    ''' changes, then points the item's tblPatienten reference at this patient.
    ''' </summary>
    Private Sub attach_tblAngehoerige(ByVal entity As tblAngehoerige)
        Me.SendPropertyChanging
        entity.tblPatienten = Me
    End Sub

    Private Sub detach_tblAngehoerige(ByVal entity As tblAngehoerige)
        ' Called when an item leaves tblAngehoerige. After the same notification, it sets the
        ' item's back reference to Nothing, which ends the link from the item's side.
        Me.SendPropertyChanging
        entity.tblPatienten = Nothing
    End Sub
End Class
