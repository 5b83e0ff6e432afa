Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Stored texts with no associations. txt_FremdID and txtTyp are plain integers, and nothing
''' here checks them against another table.
''' </summary>
<Table(Name:="dbo.tblTexte")> _
Public Class tblTexte
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared PropertyChangingEventArgs with an empty property name serves every change notice.
    ''' The changing event therefore never names the property that is about to change. LINQ to SQL
    ''' only needs the notice itself, so it can copy the entity's original values before the first
    ''' edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The database fills this key through IDENTITY. AutoSync.OnInsert copies the generated value
    ''' back into the field after SubmitChanges inserts the row, so a new tblTexte holds 0 until
    ''' then.
    ''' </summary>
    Private _txtid As Integer

    Private _txt_FremdID As Integer

    Private _txtTyp As Integer

    Private _txtTitel As String

    Private _txtText As String

    Private _txtName As String

    Private _txtUser As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_txtid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property txtid() As Integer
        Get
            Return Me._txtid
        End Get
        Set(ByVal value As Integer)
            ' The setter only notifies when the value really differs. Assigning the same number
            ' does not mark the entity as modified.
            If ((Me._txtid = value) = False) Then
                ' The changing notice must come before the field is written, so the change tracker
                ' can record the old value. Writing first would make the recorded original equal
                ' the new value.
                Me.SendPropertyChanging()
                Me._txtid = value
                Me.SendPropertyChanged("txtid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No UpdateCheck is given, so the default applies and every column of tblTexte is compared
    ''' on update. A concurrent edit of any column makes SubmitChanges raise a
    ''' ChangeConflictException.
    ''' </summary>
    <Column(Storage:="_txt_FremdID", DbType:="Int NOT NULL")> _
    Public Property txt_FremdID() As Integer
        Get
            Return Me._txt_FremdID
        End Get
        Set(ByVal value As Integer)
            If ((Me._txt_FremdID = value) = False) Then
                Me.SendPropertyChanging()
                Me._txt_FremdID = value
                Me.SendPropertyChanged("txt_FremdID")
            End If
        End Set
    End Property

    <Column(Storage:="_txtTyp", DbType:="Int NOT NULL")> _
    Public Property txtTyp() As Integer
        Get
            Return Me._txtTyp
        End Get
        Set(ByVal value As Integer)
            ' fStart finds an event's documents by matching txt_FremdID to the event id and txtTyp
            ' to clsOffice.DocType.Veranstaltung. Together these two integers decide which owner a
            ' text belongs to.
            If ((Me._txtTyp = value) = False) Then
                Me.SendPropertyChanging()
                Me._txtTyp = value
                Me.SendPropertyChanged("txtTyp")
            End If
        End Set
    End Property

    <Column(Storage:="_txtTitel", DbType:="VarChar(255)")> _
    Public Property txtTitel() As String
        Get
            Return Me._txtTitel
        End Get
        Set(ByVal value As String)
            ' String.Equals counts Nothing and Nothing as equal, but Nothing and "" as different.
            ' Clearing a title from "" to Nothing is therefore a change, and it is stored as NULL.
            If (String.Equals(Me._txtTitel, value) = False) Then
                Me.SendPropertyChanging()
                Me._txtTitel = value
                Me.SendPropertyChanged("txtTitel")
            End If
        End Set
    End Property

    <Column(Storage:="_txtText", DbType:="VarChar(8000)")> _
    Public Property txtText() As String
        Get
            Return Me._txtText
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._txtText, value) = False) Then
                Me.SendPropertyChanging()
                Me._txtText = value
                Me.SendPropertyChanged("txtText")
            End If
        End Set
    End Property

    <Column(Storage:="_txtName", DbType:="VarChar(2000)")> _
    Public Property txtName() As String
        Get
            Return Me._txtName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._txtName, value) = False) Then
                Me.SendPropertyChanging()
                Me._txtName = value
                Me.SendPropertyChanged("txtName")
            End If
        End Set
    End Property

    <Column(Storage:="_txtUser", DbType:="VarChar(255)")> _
    Public Property txtUser() As String
        Get
            Return Me._txtUser
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._txtUser, value) = False) Then
                Me.SendPropertyChanging()
                Me._txtUser = value
                Me.SendPropertyChanged("txtUser")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The document's path as stored in txtName, which the document grid's link column shows.
    ''' </summary>
    Public ReadOnly Property DocFileName() As String
        Get
            ' This reads the field directly and has no Column attribute, so it is never written
            ' back. Edits must go through txtName to be tracked.
            Return Me._txtName
        End Get
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs carrying the property's name is built for each notice, unlike
    ''' the shared changing args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
