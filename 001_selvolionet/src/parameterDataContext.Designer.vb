Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<System.Data.Linq.Mapping.DatabaseAttribute(Name:="quatanex")>  _
Partial Public Class parameterDataContext
    Inherits System.Data.Linq.DataContext
    
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
    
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
    
    Public ReadOnly Property tblParameter() As System.Data.Linq.Table(Of tblParameter)
        Get
            Return Me.GetTable(Of tblParameter)
        End Get
    End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblParameter")>  _
Partial Public Class tblParameter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property parid() As Integer
        Get
            Return Me._parid
        End Get
        Set
            If ((Me._parid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parid = value
                Me.SendPropertyChanged("parid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBeschreibung", DbType:="VarChar(1000)")>  _
    Public Property parBeschreibung() As String
        Get
            Return Me._parBeschreibung
        End Get
        Set
            If (String.Equals(Me._parBeschreibung, value) = false) Then
                Me.SendPropertyChanging
                Me._parBeschreibung = value
                Me.SendPropertyChanged("parBeschreibung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBereich", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property parBereich() As String
        Get
            Return Me._parBereich
        End Get
        Set
            If (String.Equals(Me._parBereich, value) = false) Then
                Me.SendPropertyChanging
                Me._parBereich = value
                Me.SendPropertyChanged("parBereich")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parName", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property parName() As String
        Get
            Return Me._parName
        End Get
        Set
            If (String.Equals(Me._parName, value) = false) Then
                Me.SendPropertyChanging
                Me._parName = value
                Me.SendPropertyChanged("parName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue1", DbType:="VarChar(1000)")>  _
    Public Property parStringValue1() As String
        Get
            Return Me._parStringValue1
        End Get
        Set
            If (String.Equals(Me._parStringValue1, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue1 = value
                Me.SendPropertyChanged("parStringValue1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue2", DbType:="VarChar(1000)")>  _
    Public Property parStringValue2() As String
        Get
            Return Me._parStringValue2
        End Get
        Set
            If (String.Equals(Me._parStringValue2, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue2 = value
                Me.SendPropertyChanged("parStringValue2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue3", DbType:="VarChar(1000)")>  _
    Public Property parStringValue3() As String
        Get
            Return Me._parStringValue3
        End Get
        Set
            If (String.Equals(Me._parStringValue3, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue3 = value
                Me.SendPropertyChanged("parStringValue3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue4", DbType:="VarChar(1000)")>  _
    Public Property parStringValue4() As String
        Get
            Return Me._parStringValue4
        End Get
        Set
            If (String.Equals(Me._parStringValue4, value) = false) Then
                Me.SendPropertyChanging
                Me._parStringValue4 = value
                Me.SendPropertyChanged("parStringValue4")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint1", DbType:="Int NOT NULL")>  _
    Public Property parint1() As Integer
        Get
            Return Me._parint1
        End Get
        Set
            If ((Me._parint1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parint1 = value
                Me.SendPropertyChanged("parint1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint2", DbType:="Int NOT NULL")>  _
    Public Property parint2() As Integer
        Get
            Return Me._parint2
        End Get
        Set
            If ((Me._parint2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parint2 = value
                Me.SendPropertyChanged("parint2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat1", DbType:="Float NOT NULL")>  _
    Public Property parfloat1() As Double
        Get
            Return Me._parfloat1
        End Get
        Set
            If ((Me._parfloat1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parfloat1 = value
                Me.SendPropertyChanged("parfloat1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat2", DbType:="Float NOT NULL")>  _
    Public Property parfloat2() As Double
        Get
            Return Me._parfloat2
        End Get
        Set
            If ((Me._parfloat2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parfloat2 = value
                Me.SendPropertyChanged("parfloat2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool1", DbType:="Bit NOT NULL")>  _
    Public Property parbool1() As Boolean
        Get
            Return Me._parbool1
        End Get
        Set
            If ((Me._parbool1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parbool1 = value
                Me.SendPropertyChanged("parbool1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool2", DbType:="Bit NOT NULL")>  _
    Public Property parbool2() As Boolean
        Get
            Return Me._parbool2
        End Get
        Set
            If ((Me._parbool2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parbool2 = value
                Me.SendPropertyChanged("parbool2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parDefault", DbType:="Bit NOT NULL")>  _
    Public Property parDefault() As Boolean
        Get
            Return Me._parDefault
        End Get
        Set
            If ((Me._parDefault = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._parDefault = value
                Me.SendPropertyChanged("parDefault")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parvisible", DbType:="Bit")>  _
    Public Property parvisible() As System.Nullable(Of Boolean)
        Get
            Return Me._parvisible
        End Get
        Set
            If (Me._parvisible.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._parvisible = value
                Me.SendPropertyChanged("parvisible")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
