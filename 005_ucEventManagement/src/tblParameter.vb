''' <summary>
''' Maps one row of the dbo.tblParameter table onto a LINQ to SQL entity. Each row holds an identity
''' key, a name, an area text and a description, plus fixed typed value slots: four strings, two
''' integers, two doubles, two booleans, a default flag and a nullable visibility flag. Every setter
''' first compares the incoming value with its backing field. Only when they differ does it raise
''' PropertyChanging, write the field and then raise PropertyChanged with the property name. That
''' order lets a DataContext copy the row's original values before the first edit and lets bound
''' views refresh afterwards. The Storage setting on each column lets LINQ to SQL fill the private
''' fields directly when rows are loaded, so loading raises no events.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblParameter")> _
Public Class tblParameter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging event of every row. Its property name is
    ''' empty because a listener only needs to know that this entity is about to change, not which
    ''' column. Sharing it avoids building a new object on each setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' This field holds 0 on a freshly constructed object. Because of AutoSync.OnInsert, the
    ''' DataContext writes the database-assigned identity into it after the row is inserted.
    ''' </summary>
    Private _parid As Integer

    Private _parBeschreibung As String

    Private _parBereich As String

    Private _parName As String

    Private _parStringValue1 As String

    Private _parStringValue2 As String

    Private _parStringValue3 As String

    Private _parStringValue4 As String

    Private _parint1 As Integer

    Private _parint2 As Integer

    Private _parfloat1 As Double

    Private _parfloat2 As Double

    Private _parbool1 As Boolean

    Private _parbool2 As Boolean

    Private _parDefault As Boolean

    Private _parvisible As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parid", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property parid() As Integer
        Get
            Return Me._parid
        End Get
        Set(ByVal value As Integer)
            ' Integers compare by value, so writing the current key again raises no events.
            If ((Me._parid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parid = value
                Me.SendPropertyChanged("parid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBeschreibung", DbType:="VarChar(1000)")> _
    Public Property parBeschreibung() As String
        Get
            Return Me._parBeschreibung
        End Get
        Set(ByVal value As String)
            ' String.Equals on two strings is ordinal and case-sensitive, and it treats two
            ' Nothing values as equal. So "abc" to "ABC" raises both events, Nothing to Nothing
            ' raises none, and Nothing to an empty string counts as a change.
            If (String.Equals(Me._parBeschreibung, value) = false) Then
                Me.SendPropertyChanging
                Me._parBeschreibung = value
                Me.SendPropertyChanged("parBeschreibung")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL the column holds no nulls. The setter applies the same
    ''' ordinal comparison as the nullable string columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBereich", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)> _
    Public Property parBereich() As String
        Get
            Return Me._parBereich
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parBereich, value) = false) Then
                Me.SendPropertyChanging
                Me._parBereich = value
                Me.SendPropertyChanged("parBereich")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parName", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)> _
    Public Property parName() As String
        Get
            Return Me._parName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parName, value) = false) Then
                Me.SendPropertyChanging
                Me._parName = value
                Me.SendPropertyChanged("parName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' All four string value slots share the VarChar(1000) mapping and the same compare-then-notify
    ''' sequence.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue1", DbType:="VarChar(1000)")> _
    Public Property parStringValue1() As String
        Get
            Return Me._parStringValue1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue1, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue1 = value
                Me.SendPropertyChanged("parStringValue1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue2", DbType:="VarChar(1000)")> _
    Public Property parStringValue2() As String
        Get
            Return Me._parStringValue2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue2, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue2 = value
                Me.SendPropertyChanged("parStringValue2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue3", DbType:="VarChar(1000)")> _
    Public Property parStringValue3() As String
        Get
            Return Me._parStringValue3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue3, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue3 = value
                Me.SendPropertyChanged("parStringValue3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue4", DbType:="VarChar(1000)")> _
    Public Property parStringValue4() As String
        Get
            Return Me._parStringValue4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue4, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue4 = value
                Me.SendPropertyChanged("parStringValue4")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint1", DbType:="Int NOT NULL")> _
    Public Property parint1() As Integer
        Get
            Return Me._parint1
        End Get
        Set(ByVal value As Integer)
            ' Both integer slots are NOT NULL and start at 0 on a new object, so assigning 0
            ' before any other value raises no events.
            If ((Me._parint1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parint1 = value
                Me.SendPropertyChanged("parint1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint2", DbType:="Int NOT NULL")> _
    Public Property parint2() As Integer
        Get
            Return Me._parint2
        End Get
        Set(ByVal value As Integer)
            If ((Me._parint2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parint2 = value
                Me.SendPropertyChanged("parint2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat1", DbType:="Float NOT NULL")> _
    Public Property parfloat1() As Double
        Get
            Return Me._parfloat1
        End Get
        Set(ByVal value As Double)
            ' Uses Double equality, so 1.5 to 1.5 raises nothing. NaN never equals itself, so
            ' assigning Double.NaN over a stored NaN raises both events every time.
            If ((Me._parfloat1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parfloat1 = value
                Me.SendPropertyChanged("parfloat1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat2", DbType:="Float NOT NULL")> _
    Public Property parfloat2() As Double
        Get
            Return Me._parfloat2
        End Get
        Set(ByVal value As Double)
            If ((Me._parfloat2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parfloat2 = value
                Me.SendPropertyChanged("parfloat2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool1", DbType:="Bit NOT NULL")> _
    Public Property parbool1() As Boolean
        Get
            Return Me._parbool1
        End Get
        Set(ByVal value As Boolean)
            ' Boolean slots start as False on a new object, so the first assignment of False is
            ' not treated as a change.
            If ((Me._parbool1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parbool1 = value
                Me.SendPropertyChanged("parbool1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool2", DbType:="Bit NOT NULL")> _
    Public Property parbool2() As Boolean
        Get
            Return Me._parbool2
        End Get
        Set(ByVal value As Boolean)
            If ((Me._parbool2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parbool2 = value
                Me.SendPropertyChanged("parbool2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parDefault", DbType:="Bit NOT NULL")> _
    Public Property parDefault() As Boolean
        Get
            Return Me._parDefault
        End Get
        Set(ByVal value As Boolean)
            If ((Me._parDefault = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parDefault = value
                Me.SendPropertyChanged("parDefault")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parvisible", DbType:="Bit")> _
    Public Property parvisible() As System.Nullable(Of Boolean)
        Get
            Return Me._parvisible
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable(Of Boolean).Equals treats two empty values as equal and treats an empty
            ' value as different from False. So Nothing to False raises the events, while Nothing
            ' to Nothing does not.
            If (Me._parvisible.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._parvisible = value
                Me.SendPropertyChanged("parvisible")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before a field is overwritten. LINQ to SQL change tracking listens to it so it can
    ''' copy the entity's original values the first time the entity changes.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after the field holds the new value, carrying the property name so bound controls can
    ''' refresh just that property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB declares for the PropertyChanging
        ' event. It is Nothing while no handler is attached, and then nothing is raised.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built only when a handler is attached, so objects with
        ' no listeners skip the allocation on each setter call.
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
