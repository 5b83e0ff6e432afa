''' <summary>
''' A form for maintaining tblTexte rows of a single document type through a LINQ to SQL data
''' context, shown in a grid bound to TblTexteBindingSource, with an RTF editor used only for text
''' blocks. Load reads txtType, foreignKey and Veranstaltung, so a caller sets these public fields
''' before showing the form; Load then builds the query, binds it, picks a button state through
''' SetFormState and lays out the controls with ResizeAll. Add, save, delete and the file-link click
''' all work on the one db context and the binding source's current item. The show-all button swaps
''' the query between one event's rows and all rows of the type.
''' </summary>
Public Class fDokumente
    Enum DocType
        Arztbrief = 1
        TextbausteinArztbrief = 2
        Veranstaltung = 3
        Email = 4
        ExcelAuswertung = 5
    End Enum
    ''' <summary>
    ''' Each state sets the enabled flags of the add, save and delete buttons and the editor
    ''' together; LockedSaveDeleteEnabled enables save, delete and the editor but leaves add
    ''' disabled.
    ''' </summary>
    Private Enum FormState
        Normal
        Insert
        LockedAddNewEnabled
        Locked
        LockedSaveDeleteEnabled
    End Enum

    Public Event LinkKlicked(ByVal FileName As String)
    ''' <summary>
    ''' The getter returns the quatanexConnectionString setting, and that value is what
    ''' ToolStripButtonArztBriefVorlage_Click hands to clsOffice.
    ''' </summary>
    Public Property ConnectionString() As String
        Get
            Return My.Settings.quatanexConnectionString
        End Get
        Set(ByVal value As String)
            My.Settings.ConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' Selects which rows are queried and which layout Load applies, and is stored as txtTyp on
    ''' every new row.
    ''' </summary>
    Public txtType As DocType
    ''' <summary>
    ''' Narrows the rows for every type except text blocks, and is copied to new rows only when it
    ''' is greater than zero.
    ''' </summary>
    Public foreignKey As Integer
    Public UserName As String
    Public Veranstaltung As String
    Private Sub fDokumente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query is deferred, so the foreignKey filter added below composes into the same
        ' database query, which is ordered by title.
        _texte = From t In db.tblTexte
                                Where t.txtTyp = txtType
                                Order By t.txtTitel

        ToolStripButtonShowAll.Visible = True
        Dim tbl As New tblTexte
        ' The template button is shown only for text blocks.
        ToolStripButtonArztBriefVorlage.Visible = (txtType = DocType.TextbausteinArztbrief)
        Select Case txtType
            Case DocType.TextbausteinArztbrief
                ToolStripButtonShowAll.Visible = False
                dgvtxtName.Visible = False
                dgvtxtTitel.Width = 500
                dgvtxtTitel.HeaderText = "Textbaustein"
                dgvTexte.AllowUserToAddRows = False
                With Uc_RTFTextBox
                    Dim FontNew As Font
                    FontNew = New Font(.gbTextBox.Font.FontFamily.Name, 7, FontStyle.Regular, GraphicsUnit.Point)
                    .gbTextBox.Font = FontNew
                    .gbTextBox.Text = "Behandlungsplan"
                    .TextBox.ScrollBars = RichTextBoxScrollBars.ForcedVertical
                    ' OnValidation writes the RTF into txtText only when the editor validates,
                    ' which is why Save calls ValidateChildren before submitting.
                    .TextBox.DataBindings.Add(New Binding("Rtf", TblTexteBindingSource, "txtText", True, DataSourceUpdateMode.OnValidation, ""))
                End With
                _ShowTextBox = True
            Case Else
                dgvtxtName.Visible = True
                dgvtxtTitel.Width = 200
                dgvtxtName.Width = 300
                Me.Text = "Dokumente von " & Veranstaltung
                dgvtxtName.DataPropertyName = "DocFileName"
                ' Non-text-block types show only rows whose txt_FremdID equals foreignKey.
                _texte = From x In _texte Where x.txt_FremdID = foreignKey
                dgvTexte.AllowUserToAddRows = False
                _ShowTextBox = False
        End Select

        TblTexteBindingSource.DataSource = _texte
        ' Text blocks with no rows get only the add button; text blocks with rows get everything;
        ' all other types get save and delete but no add.
        If txtType = DocType.TextbausteinArztbrief Then
            ' Count runs a count query against the database.
            If _texte.Count = 0 Then
                SetFormState(FormState.LockedAddNewEnabled)
            Else
                SetFormState(FormState.Normal)
            End If
        Else
            SetFormState(FormState.LockedSaveDeleteEnabled)
        End If

        ResizeAll()
    End Sub
    Private Sub SetFormState(ByVal ActualState As FormState)
        Select Case ActualState
            Case FormState.Insert
                BindingNavigatorAddNewItem.Enabled = False
                TblTexteBindingNavigatorSaveItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
                Uc_RTFTextBox.Enabled = True
            Case FormState.LockedAddNewEnabled
                BindingNavigatorAddNewItem.Enabled = True
                TblTexteBindingNavigatorSaveItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
                Uc_RTFTextBox.Enabled = False
            Case FormState.LockedSaveDeleteEnabled
                BindingNavigatorAddNewItem.Enabled = False
                TblTexteBindingNavigatorSaveItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
                Uc_RTFTextBox.Enabled = True
            Case FormState.Locked
                BindingNavigatorAddNewItem.Enabled = False
                TblTexteBindingNavigatorSaveItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
                Uc_RTFTextBox.Enabled = False
            Case FormState.Normal
                BindingNavigatorAddNewItem.Enabled = True
                TblTexteBindingNavigatorSaveItem.Enabled = True
                BindingNavigatorDeleteItem.Enabled = True
                Uc_RTFTextBox.Enabled = True
        End Select
    End Sub

    Private _ShowTextBox As Boolean
    Public Property ShowTextBox() As Boolean
        Get
            Return _ShowTextBox
        End Get
        Set(ByVal value As Boolean)
            _ShowTextBox = value
        End Set
    End Property
    ''' <summary>
    ''' Worked example with the editor visible: form 800×600 and editor height 200 give editor width
    ''' 765, grid top 240, grid height 600-240-50 = 310 and grid width 765.
    ''' </summary>
    Private Sub ResizeAll()
        If _ShowTextBox = True Then
            Uc_RTFTextBox.Visible = True
            With Uc_RTFTextBox
                .Top = 30
                .Left = 10
                .Width = Me.Width - 35
            End With
            With gbDataGrid
                .Top = Me.Uc_RTFTextBox.Height + 40
                .Height = Me.Height - .Top - 50
                .Left = 10
                .Width = Me.Uc_RTFTextBox.Width
            End With
        Else
            Uc_RTFTextBox.Visible = False
            With gbDataGrid
                .Top = 30
                .Height = Me.Height - .Top - 50
                .Left = 10
                .Width = Me.Width - 35
            End With
        End If
    End Sub

    Private Sub fDokumente_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ResizeAll()
        ' Runs on every resize, so the grid cell style from main is reapplied after each layout
        ' change.
        main.SetDGVDefaultsCellStyle(Me.dgvTexte)
    End Sub

    Private Sub TblTexteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTexte.CellContentClick
        'when not in Arztbrief Mode
        If txtType <> DocType.Arztbrief Then
            ' Only the file-name column reacts; clicks on other columns do nothing.
            If dgvTexte.Columns(e.ColumnIndex).Name = "dgvtxtName" Then
                Dim val As Object = dgvTexte.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                If IO.File.Exists(val) Then
                    Me.Cursor = Cursors.WaitCursor
                    ' RaiseEvent runs the handlers synchronously, so the wait cursor stays until
                    ' they return.
                    RaiseEvent LinkKlicked(val)
                    Me.Cursor = Cursors.Default
                Else
                    If selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Nachfrage_Ja_Nein, "Datei existiert nicht mehr. Datensatz löschen?") = MsgBoxResult.Yes Then
                        Me.dgvTexte.Rows(e.RowIndex).Selected = True
                        ' The row removed is the binding source's Current item.
                        Dim entry As tblTexte = DirectCast(Me.TblTexteBindingSource.Current, tblTexte)
                        db.tblTexte.DeleteOnSubmit(entry)
                        ' SubmitChanges also sends any other pending edits or inserts held by db,
                        ' not just this deletion.
                        db.SubmitChanges()
                        Me.TblTexteBindingSource.RemoveCurrent()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty handler still counts as handling the event, so the grid shows no default error
    ''' dialog for bad cell values.
    ''' </summary>
    Private Sub TblTexteDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTexte.DataError

    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        Dim entry As tblTexte = DirectCast(Me.TblTexteBindingSource.Current, tblTexte)
        If IsNothing(entry) Then Exit Sub

        Dim DeleteEntry, deleteDoc As Boolean
        deleteDoc = False : DeleteEntry = False

        ' Text blocks get a plain delete confirmation; other types get a three-way choice when the
        ' file exists, or a yes/no for the row alone when it does not.
        If entry.txtTyp <> DocType.TextbausteinArztbrief Then
            ' When the linked file no longer exists, only deleting the entry is offered.
            If System.IO.File.Exists(entry.txtName) Then
                Select Case selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Nachfrage_Ja_Nein_Abbruch, "Soll sowohl der Eintrag als auch die Datei gelöscht werden?" & vbCrLf & "(Ja=beides, Nein=nur Eintrag, Abbrechen=nichts)")
                    ' Cancelling leaves both flags false, so nothing is deleted.
                    Case MsgBoxResult.Abort
                        'nichts
                    Case MsgBoxResult.No
                        DeleteEntry = True
                    Case MsgBoxResult.Yes
                        DeleteEntry = True : deleteDoc = True
                End Select
            Else
                If selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Nachfrage_Ja_Nein, "Datei existiert nicht mehr. Datensatz löschen?") = MsgBoxResult.Yes Then
                    DeleteEntry = True
                End If
            End If
        Else
            If (selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes) Then
                DeleteEntry = True
            End If
        End If

        ' The file is deleted before the row; if that throws, the user decides whether the row
        ' still goes, and answering No keeps the row.
        If deleteDoc = True Then
            Try
                System.IO.File.Delete(entry.txtName)
            Catch ex As Exception
                If (selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Nachfrage_Ja_Nein, "Datei " & vbCrLf & entry.txtName & vbCrLf & "konnte nicht gelöcht werden." & vbCrLf & "Grund:" & vbCrLf & ex.Message & vbCrLf & "Datensatz trotzdem löschen?") = MsgBoxResult.No) Then
                    DeleteEntry = False
                End If
            End Try
        End If
        ' The row is removed from the database first and from the grid only after SubmitChanges
        ' succeeds; if SubmitChanges throws, the grid keeps the row.
        If DeleteEntry = True Then
            db.tblTexte.DeleteOnSubmit(entry)
            db.SubmitChanges()
            Me.TblTexteBindingSource.RemoveCurrent()
        End If

    End Sub
    ''' <summary>
    ''' Shared by the save button; on success the form goes to Normal, which enables add, save,
    ''' delete and the editor whatever the type.
    ''' </summary>
    Public Sub Save()
        ' Validating the controls writes the editor's text into the entity. Ending the grid edit
        ' first, then the binding source edit, pushes a cell still being edited into the entity
        ' before SubmitChanges.
        Me.ValidateChildren()
        Me.dgvTexte.EndEdit()
        Me.TblTexteBindingSource.EndEdit()
        Try
            ' If SubmitChanges throws, a message is shown and the form state stays as it was.
            db.SubmitChanges()
            SetFormState(FormState.Normal)
        Catch ex As Exception
            selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Achtung, "Speichern fehlgeschlagen:" & vbCrLf & ex.Message)
        End Try
    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The new entity is registered with db and appended to the binding source, then made
        ' current so the editor and grid show it. The Insert state disables add until Save
        ' succeeds.
        Dim tbl As New tblTexte
        With tbl
            .txtUser = UserName
            .txtTyp = CInt(Me.txtType)
            If Me.foreignKey > 0 Then
                .txt_FremdID = foreignKey
            End If
        End With

        db.tblTexte.InsertOnSubmit(tbl)
        Me.TblTexteBindingSource.Insert(TblTexteBindingSource.Count, tbl)
        Me.TblTexteBindingSource.MoveLast()
        SetFormState(FormState.Insert)
    End Sub

    ''' <summary>
    ''' One data context lives as long as the form and tracks every loaded entity and pending
    ''' change.
    ''' </summary>
    Private db As New OfficeDokumenteDataContext
    ''' <summary>
    ''' The current query; Load builds it and ToggleShowAll replaces it.
    ''' </summary>
    Private _texte As IQueryable(Of tblTexte)
    Private Sub TblTexteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblTexteBindingNavigatorSaveItem.Click
        Save()
    End Sub
    ''' <summary>
    ''' Starts False, so the first toggle switches to showing all rows of the type.
    ''' </summary>
    Private ShowAll As Boolean
    Private Sub ToolStripButtonShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonShowAll.Click
        ToggleShowAll()
    End Sub
    ''' <summary>
    ''' The button text names what the next click will do: with Veranstaltung "X", showing all makes
    ''' the text "Nur X". Switching back filters the all-rows query again by foreignKey, without
    ''' ordering by title.
    ''' </summary>
    Private Sub ToggleShowAll()
        Dim ForThisText As String = "Texte aller Events anzeigen"
        Dim ShowAllText As String = "alle Eventdokumente"

        Dim searchText As String = ("Nur Texte von " & Veranstaltung & " anzeigen")
        Dim normalText As String = ("Nur " & Veranstaltung)

        ShowAll = Not ShowAll
        Dim allTexte, eventTexte As List(Of tblTexte)
        With Me.ToolStripButtonShowAll
            If ShowAll Then
                .Image = My.Resources.check2
                .Text = normalText
                .ToolTipText = searchText
                Me.Text = "Dokumente aller Veranstaltungen"
                _texte = From txt In db.tblTexte
                    Where txt.txtTyp = txtType

                allTexte = _texte.ToList
            Else
                .Image = My.Resources.checks
                .Text = ShowAllText
                .ToolTipText = ForThisText

                Me.Text = "Dokumente von " & Veranstaltung
                _texte = From x In _texte Where x.txt_FremdID = foreignKey
                eventTexte = _texte.ToList
            End If
        End With

        ' Rebinding to the new query reloads the grid.
        Me.TblTexteBindingSource.DataSource = _texte
    End Sub

    Private Sub ToolStripButtonArztBriefVorlage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonArztBriefVorlage.Click
        ' Template editing is handed to clsOffice with the connection string from the property
        ' above.
        Dim office As New clsOffice
        office.EditArztBriefVorlage(ConnectionString)
    End Sub

End Class
