Imports galroTix
Imports ucEventManagement
Imports uc_Detail

''' <summary>
''' The program's main window: the events and the patients, and a toolstrip whose buttons call the
''' parts for the current selection, with main.QuatanexUser as the user.
''' </summary>
Public Class fStart

    ''' <summary>The participants of the events: the merge data of letters and event documents.</summary>
    Private Const TeilnehmerSQL As String = "SELECT p.perName1 AS Name, p.perName2 AS Vorname, p.perort AS Ort, e.evtText AS Veranstaltung, e.evtDate AS Datum FROM dbo.tblEventsPersons ep INNER JOIN dbo.tblpersonen p ON p.perid = ep.evp_perID INNER JOIN dbo.tblEvents e ON e.evtid = ep.evp_evtid"

    ''' <summary>
    ''' The DataContext lives as long as the form. The patient list and the tblTexte query in
    ''' tsbEMail share its cache, so rows it has already loaded keep their in-memory values.
    ''' </summary>
    Private _db As New EventManagementContextDataContext
    ' The last clsOffice lives on, so that it records the document when its Word is closed.
    Private _office As clsOffice

    Private Sub fStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Events are loaded through a typed DataSet table adapter rather than _db. SelectedEvent
        ' therefore yields DataSet rows, not LINQ entities.
        dgvEvents.DataSource = New quatanexDataSetTableAdapters.tblEventsTableAdapter().GetData()
        ' ToList runs the query once, at load time. Patients added later appear only after the
        ' form is loaded again.
        lbPatienten.DataSource = _db.tblPatienten.ToList
    End Sub

    Private Sub lbPatienten_Format(ByVal sender As Object, ByVal e As ListControlConvertEventArgs) Handles lbPatienten.Format
        ' For a patient without a person, GetShowNameByPerson receives Nothing and the list shows
        ' "".
        e.Value = GetShowNameByPerson(CType(e.ListItem, tblPatienten).tblpersonen)
    End Sub

    Public ReadOnly Property SelectedEvent() As quatanexDataSet.tblEventsRow
        Get
            If dgvEvents.CurrentRow Is Nothing Then Return Nothing
            ' Each grid row is bound to a DataRowView, so its Row is cast to the typed
            ' tblEventsRow.
            Return CType(CType(dgvEvents.CurrentRow.DataBoundItem, DataRowView).Row, quatanexDataSet.tblEventsRow)
        End Get
    End Property

    ''' <summary>A clsOffice for the user; for an event its documents belong to that event.</summary>
    Private Function NewOffice(Optional ByVal ev As quatanexDataSet.tblEventsRow = Nothing) As clsOffice
        ' Every click creates a new clsOffice and overwrites _office, so only the most recent one
        ' stays referenced.
        _office = New clsOffice With {.UserName = QuatanexUser.UserName, .SQL = TeilnehmerSQL}
        ' The setter also takes the user and the password out of the connection string.
        _office.connectionString = _office.connectionString
        ' Without an event, no title, key or type is set here. Callers set DocumentType themselves
        ' where they need it, as tsbTextbausteine does.
        If ev IsNot Nothing Then
            With _office
                .Titel = ev.evtText
                .ForeignKey = ev.evtid
                .DocumentType = clsOffice.DocType.Veranstaltung
                .DocumentInsertState = clsOffice.DocInsertState.AllowInsert
            End With
        End If
        Return _office
    End Function

    Private Sub tsbTeilnehmer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbTeilnehmer.Click
        ' SelectedEvent may be Nothing here, because this handler does not check it, unlike
        ' tsbDokumente.
        Dim f As New fTeilnehmer With {.tblEvents = SelectedEvent, .WindowState = FormWindowState.Maximized}
        f.ShowDialog()
    End Sub

    Private Sub tsbDokumente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbDokumente.Click
        If SelectedEvent Is Nothing Then Exit Sub
        NewOffice(SelectedEvent).ShowDocuments(clsOffice.DocType.Veranstaltung)
    End Sub

    Private Sub tsbSerienbrief_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSerienbrief.Click
        ' With no event selected, NewOffice receives Nothing and the office has no event title,
        ' key or type.
        NewOffice(SelectedEvent).CreateWordMailDocument()
    End Sub

    Private Sub tsbEMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEMail.Click
        Dim ev = SelectedEvent
        If ev Is Nothing Then Exit Sub
        ' Inside the query, And is translated to SQL AND. The result holds the stored txtName
        ' paths of the event's documents, and it is empty when there are none.
        Dim documents = (From t In _db.tblTexte Where t.txt_FremdID = ev.evtid And t.txtTyp = clsOffice.DocType.Veranstaltung Select t.txtName).ToArray
        NewOffice().SendMail(ev.evtText, documents)
    End Sub

    Private Sub tsbTextbausteine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbTextbausteine.Click
        With NewOffice()
            .DocumentType = clsOffice.DocType.TextbausteinArztbrief
            .ShowDocuments(clsOffice.DocType.TextbausteinArztbrief)
        End With
    End Sub

    Private Sub tsbArztbriefVorlage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbArztbriefVorlage.Click
        With NewOffice()
            ' The office is handed its own connectionString, the one NewOffice reassigned.
            .EditArztBriefVorlage(.connectionString)
        End With
    End Sub

    Private Sub tsbVersicherungsVorlage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbVersicherungsVorlage.Click
        With NewOffice()
            .EditVersicherungsVorlage(.connectionString)
        End With
    End Sub

    Private Sub tsbArztbrief_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbArztbrief.Click
        If lbPatienten.SelectedItem Is Nothing Then Exit Sub
        With NewOffice()
            ' The selected tblPatienten is passed as a one-item list, and the last argument is
            ' Nothing.
            .CreateArztBrief(QuatanexUser.UserName, .connectionString, New List(Of Object) From {lbPatienten.SelectedItem}, Nothing)
        End With
    End Sub

    Private Sub tsbVersicherungsbrief_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbVersicherungsbrief.Click
        If lbPatienten.SelectedItem Is Nothing Then Exit Sub
        With NewOffice()
            .CreateVersicherungsBrief(QuatanexUser.UserName, .connectionString, New List(Of Object) From {lbPatienten.SelectedItem}, Nothing)
        End With
    End Sub

End Class
