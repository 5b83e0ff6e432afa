Imports System.Data.Linq.Mapping

''' <summary>
''' The LINQ to SQL context over dbo.tblTexte, the documents and text snippets of clsOffice and
''' fDokumente. The default constructor reads this part's quatanexConnectionString setting.
''' </summary>
<System.Data.Linq.Mapping.DatabaseAttribute(Name:="quatanex")>  _
Partial Public Class OfficeDokumenteDataContext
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
    
    Public ReadOnly Property tblTexte() As System.Data.Linq.Table(Of tblTexte)
        Get
            Return Me.GetTable(Of tblTexte)
        End Get
    End Property
End Class
