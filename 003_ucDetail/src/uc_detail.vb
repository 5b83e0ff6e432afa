Imports System.ComponentModel

Partial Public Class uc_detail

    'This component is an implementation control for other detail controls
    'it imports all the database functions

    Private _conBuilder As Common.DbConnectionStringBuilder = New SqlClient.SqlConnectionStringBuilder()

    Private _connectionString As String

    'The database context global for this module
    Public db As System.Data.Linq.DataContext

    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            ' A new context replaces the old one, so changes pending in the old one are no longer
            ' tracked here.
            _connectionString = value
            db = New System.Data.Linq.DataContext(value)
        End Set
    End Property


    'this has to be done in every new Module Linq To SQL Context
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()


    Public Function InitDb(ByVal ServerName As String, ByVal Persist_Sec_Info As Boolean, ByVal User As String, ByVal pwd As String, Optional ByVal Catalog As String = "") As Boolean
        Dim marked_readonly As Boolean = False

        _conBuilder.Add("Data Source", ServerName)
        _conBuilder.Item("Persist Security Info") = Persist_Sec_Info
        _conBuilder.Add("User ID", User)
        _conBuilder.Add("Password", pwd)

        ' An empty catalog leaves Initial Catalog unset, so the login's default database is used.
        If Catalog.Length > 0 Then
            _conBuilder.Item("Initial Catalog") = Catalog
        Else
            _conBuilder.Remove("Initial Catalog")
        End If

        _connectionString = _conBuilder.ConnectionString
        db = New System.Data.Linq.DataContext(_connectionString)
        Return marked_readonly
    End Function

    Dim _id As Integer

    'Read Write - ID - Can be set programatically and from user behavior
    Public Overridable Property id() As Integer
        Set(ByVal value As Integer)
            _id = value

            ' An id of 0 means no record is shown, so the form is cleared and its inputs disabled.
            If _id = 0 Then
                ClearForm()
                Enable(False)
            Else
                DataToForm()
            End If
        End Set
        Get

            Return _id
        End Get
    End Property

    Public Sub DataToForm()
        'called after validating a row click in the treeview by the parent

        Enable(True)
        SetToolTipps()
        SetBindings()

        ' With no id, inputs, tooltips and bindings are set up, but InitControl and
        ' FillUnboundControls are skipped.
        If _id = 0 Then Exit Sub

        'what has to be done in a certain module
        InitControl()

        'gets data and handles them to bindings
        FillUnboundControls()
    End Sub

    Public Overridable Sub Add()
        Enable(True)
        SetAddBindings()
        SetToolTipps()
        FillUnboundControls()
        SetDefaults()
        InitControl()
    End Sub

    Public Overridable Sub SetAddBindings()

    End Sub

    Public Overridable Sub SetDefaults()

    End Sub

    Public Overridable Sub Copy(ByVal oldid As Integer)
        Enable(True)
        SetToolTipps()
        FillUnboundControls()
        SetDefaults()
        InitControl()
    End Sub

    Public Overridable Function Delete() As Boolean
        Dim ret As Boolean = False
        Dim t_m As MsgBoxResult
        Dim b As Boolean
        Dim str As String

        ' An id of 0 means an unsaved new record, so this cancels the entry rather than deleting a
        ' stored row.
        If id = 0 Then
            str = "Erfassung abbrechen?"
            t_m = zalranexTools.msg(zalranexTools.DialogArt.Nachfrage_Ja_Nein, str)
            If t_m = MsgBoxResult.Yes Then
                DeleteAdded()
                Try
                    db.SubmitChanges()
                    ' Inputs are disabled and control errors reset only after the cancel was
                    ' submitted.
                    Enable(False)
                    ret = True
                    zalranexTools.ResetControlErrors()
                Catch ex As Exception
                    zalranexTools.msg(zalranexTools.DialogArt.Systeminformation_Ausrufezeichen, "Erfassen konnte nicht abgerochen werden: " & ex.Message)
                    ret = False
                End Try
            End If
        Else
            t_m = zalranexTools.msg(zalranexTools.DialogArt.Loeschanfrage, "")
            If t_m = MsgBoxResult.Yes Then
                DeleteExisting()
                Try
                    db.SubmitChanges()
                    ret = True
                Catch ex As Exception
                    zalranexTools.msg(zalranexTools.DialogArt.Systeminformation_Ausrufezeichen, "Es tut uns leid, diese Daten werden bereits an anderer Stelle verwendet und können nicht mehr gelöscht werden.")
                    b = True
                    ' Reloads database values for entries collected as change conflicts; pending
                    ' deletes are then restored below.
                    db.ChangeConflicts.ResolveAll(Data.Linq.RefreshMode.OverwriteCurrentValues)
                    For Each o As Object In db.GetChangeSet.Deletes
                        db.GetTable(db.Mapping.GetMetaType(o.GetType()).InheritanceRoot.Type).InsertOnSubmit(o)
                    Next
                    ret = False
                End Try
            End If
        End If

        ' True only when the user confirmed and SubmitChanges succeeded; a No answer returns False
        ' without submitting.
        Return ret
    End Function

    Public Overridable Function IsChildListeDirty() As Boolean

    End Function

    Public Overridable Function IsUngebundeneElementeDirty() As Boolean

    End Function

    Public Overridable Sub DeleteAdded()

    End Sub

    Public Overridable Sub DeleteExisting()

    End Sub

    ''' <summary>
    ''' Bypasses the id setter, so nothing is reloaded or cleared when the id changes here.
    ''' </summary>
    Public Sub [SetID](ByVal Value As Integer)
        'is called by later submenu to set the parental ID after having been added
        'only the private variable is set, the property setter is not called
        _id = Value
    End Sub

    Public Overridable Sub save()

    End Sub

    Public Overridable Sub ClearForm()

    End Sub

    ''' <summary>
    ''' read-only
    ''' test if data is dirty or changes have been made
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overridable ReadOnly Property IsDirty() As Boolean
        Get
            Dim d As Boolean = False

            Try
                If db IsNot Nothing Then
                    'collects all changes in the database
                    Dim _changes As Data.Linq.ChangeSet = db.GetChangeSet

                    'ChangeSet Object has to have at least the count 1
                    If _changes.Updates.Count > 0 Or _changes.Inserts.Count > 0 Then
                        d = True
                    Else
                        'tests the collected changes in the list Items
                        d = IsChildListeDirty()

                        If d = False Then
                            d = IsUngebundeneElementeDirty()
                        End If
                    End If

                    Return d
                End If
            Catch ex As Exception
                Return d
            End Try

            Return d
        End Get
    End Property

    Public Overridable ReadOnly Property node_text() As String
        'returns a text depiction for the treeview element
        Get
            node_text = _nodetext

        End Get
    End Property

    Dim _nodetext As String

    Public DBError As Boolean = False

    Private Sub ucdetail_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'called by the program while loading any module form
    End Sub

    Public Overridable Sub Undo()
        'restores the model to its first shape

        Dim t_m As MsgBoxResult

        t_m = zalranexTools.msg(zalranexTools.DialogArt.Sicherheitsnachfrage_Ja_Nein, "Wollen Sie wirklich alle Änderungen verwerfen?")

        If t_m = MsgBoxResult.Yes Then
            db.Dispose()
            db = New System.Data.Linq.DataContext(_connectionString)
            SetBindings()
        End If
    End Sub

    Public Overridable Sub Enable(ByVal value As Boolean)
        ' Late-bound on Object, so every direct child must have an Enabled member or this fails at
        ' run time; nested controls follow their container.
        For Each c As Object In Me.Controls
            c.Enabled = value
        Next
    End Sub

    Public Overridable Sub Lock(ByVal value As Boolean)
        For Each c As Object In Me.Controls
            ' Late-bound as well; direct children without a locked member, which many
            ' standard controls lack, are skipped.
            Try
                c.locked = value
            Catch ex As MissingMemberException
            End Try
        Next
    End Sub

    Public Overridable Function CheckFields() As Boolean
        Return True
    End Function

    Public Overridable Sub SetBindings()

    End Sub

    Public Overridable Sub SetToolTipps()

    End Sub

    Public Overridable Sub FillUnboundControls()

    End Sub

    Public Overridable Sub InitControl()

    End Sub

End Class
