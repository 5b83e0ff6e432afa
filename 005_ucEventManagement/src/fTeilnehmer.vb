' Edits the participant list of one event. The participant rows are loaded from a LINQ to SQL data
' context into a list that the grid shows through TblEventsPersonsBindingSource. The user picks a
' person category and fills tvAngehoerige with candidates who are not yet in that list. The
' checked candidates become new tblEventsPersons rows, queued in the same context until Save
' submits them. _db holds every pending insert, delete and edit, and IsDirty reads them from
' there. _eventsPersonen serves both as the grid's data and as the exclusion list for the
' candidate tree. The event row must be set before the form loads, and a category's Fill method
' must run before its Take method, because Take reads the node names and tags that MakeNode
' writes.
Imports System.Data.Linq
Imports selvolio.net.tools

Public Class fTeilnehmer

#Region "Members"

    ''' <summary>
    ''' Gap in pixels between controls stacked vertically by the resize code.
    ''' </summary>
    Dim verticalSpace As Integer = 10

    ''' <summary>
    ''' Zählt alle gefundenen Personen
    ''' </summary>
    ''' <remarks></remarks>
    Private _PersonCounter As Integer

    ''' <summary>
    ''' Event whose participants are edited; Load closes the form when it is still Nothing, and
    ''' every query, insert and label uses its evtid or evtText.
    ''' </summary>
    Private _tblEvents As quatanexDataSet.tblEventsRow

#End Region

#Region "Properties"
    ''' <summary>
    ''' Must be assigned by the caller before the form is shown, because Load reads the backing
    ''' field immediately.
    ''' </summary>
    Public Property tblEvents() As quatanexDataSet.tblEventsRow
        Get
            Return Me._tblEvents
        End Get
        Set(ByVal value As quatanexDataSet.tblEventsRow)
            _tblEvents = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Single context for the whole form: every query, InsertOnSubmit and DeleteOnSubmit goes
    ''' through it, so GetChangeSet in IsDirty and SubmitChanges in Save see all changes made in
    ''' this form.
    ''' </summary>
    Private _db As New EventManagementContextDataContext
    ''' <summary>
    ''' In-memory participant list. It is the grid's data source and is also searched by the Fill
    ''' methods to hide persons already taking part. BindingSource.Add and RemoveCurrent change this
    ''' same list, so rows taken or deleted without saving still affect which candidates appear.
    ''' </summary>
    Private _eventsPersonen As IList(Of tblEventsPersons)
    ''' <summary>
    ''' Separate tooltip for the notes column, so a long note can stay visible instead of using the
    ''' grid's own short cell tooltips.
    ''' </summary>
    Private myToolTip As ToolTip


#Region "Eventhandlers"

    Private Sub TblEventsPersonsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub fTeilnehmer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim saveData As Boolean
        ' The form stays open when CloseForm returns False. Changes are saved only when saveData
        ' comes back set, and a failed save leaves them pending and the form open.
        e.Cancel = Not CloseForm(IsDirty, saveData)
        If saveData Then
            Save()
            e.Cancel = IsDirty()
        End If
    End Sub

    Private Sub fTeilnehmer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without an event no query can be built, so the user is told and the form closes before
        ' any control is set up.
        If _tblEvents Is Nothing Then
            selvolio.net.tools.msg(DialogArt.Exklamation, "Keine Veranstaltung gewählt - Bitte wählen Sie eine Veranstaltung aus!")
            Me.Close()
            Exit Sub
        End If
        lblTitel.Text = _tblEvents.evtText

        ' Rows are materialised with ToList so that they can be added to and removed from through
        ' the binding source and filtered in memory by the Fill methods. If the query throws, the
        ' binding source is not assigned at all.
        Try
            ' Linq
            _eventsPersonen = (From evp In _db.tblEventsPersons Where evp.evp_evtid = _tblEvents.evtid Select evp).OrderBy(Function(y) y.tblpersonen.perName1).ToList

            Me.TblEventsPersonsBindingSource.DataSource = _eventsPersonen
        Catch ex As Exception

        End Try
        main.SetDGVDefaultsCellStyle(dgvEventsPersons)

        ' AutomaticDelay also resets the other delays it derives, so AutoPopDelay has to be set
        ' after it for the long display time to survive.
        myToolTip = New ToolTip()
        With myToolTip
            .AutomaticDelay = 2
            .AutoPopDelay = 1000000
        End With

        ' The grid's cell tooltips start off; CellMouseEnter switches them back on outside the
        ' notes column.
        dgvEventsPersons.ShowCellToolTips = False
        ' Setting SelectedIndex to 0 inside raises SelectedIndexChanged, which configures the
        ' filter controls for the first category before the user does anything.
        FillCbTypeOfPerson()
    End Sub

    Private Sub fTeilnehmer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Lays out top to bottom: navigator, title, name search box, grid, each separated by
            ' verticalSpace.
            BNPersonenEvents.Top = 0
            lblTitel.Top = BNPersonenEvents.Height + verticalSpace

            With SPMain
                .Top = 0
                .Height = Me.Height - 40

                ' The splitter follows the grid's current width plus 15 px. Setting
                ' SplitterDistance throws when the value is out of range for a small window, and
                ' the Catch then skips the rest of this layout.
                .SplitterDistance = dgvEventsPersons.Width + 15
            End With

            ResizeSplitter()

            With gbNameSuche
                .Width = dgvEventsPersons.Width - 10
                .Top = lblTitel.Top + lblTitel.Height + verticalSpace
            End With
            With dgvEventsPersons
                .Top = gbNameSuche.Top + gbNameSuche.Height + verticalSpace
                ' The grid fills the left panel below the search box with a 3 px margin, e.g. a
                ' panel height of 600 and a Top of 120 give a height of 477.
                .Height = SPMain.Panel1.Height - .Top - 3
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both this handler and SplitterMoved lay out the right panel again, because its width changes
    ''' in both cases.
    ''' </summary>
    Private Sub SPMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPMain.Resize
        ResizeSplitter()
    End Sub

    ''' <summary>
    ''' Größen anpassen
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResizeSplitter()
        ' This first assignment uses the tree's width from before this layout pass; the same
        ' assignment below, after the tree is resized, applies the new width.
        gbTypeOfAdding.Width = tvAngehoerige.Width
        With tvAngehoerige
            ' The tree sits below the category group box and fills the rest of the right panel,
            ' leaving 5 px on the right and 3 px at the bottom.
            .Top = gbTypeOfAdding.Top + gbTypeOfAdding.Height + verticalSpace
            .Left = 1
            .Width = SPMain.Panel2.Width - 5
            .Height = SPMain.Panel2.Height - .Top - 3
        End With

        gbTypeOfAdding.Width = tvAngehoerige.Width
        ' Inner group boxes are 20 px narrower than the outer one, and the search box is 15 px
        ' narrower than its group.
        gbFachdienste.Width = gbTypeOfAdding.Width - 20
        gbPatientenAuswahl.Width = gbFachdienste.Width
        gbSuche.Width = gbFachdienste.Width
        SucheTextBox.Width = gbSuche.Width - 15
        btnMakeList.Width = btnAuswahl.Width
        ' Right-aligns the two buttons at equal width. For example, a group width of 300 and a
        ' button width of 80 put btnAuswahl at 205 and btnMakeList at 115.
        btnAuswahl.Left = gbTypeOfAdding.Width - btnAuswahl.Width - 15
        btnMakeList.Left = btnAuswahl.Left - btnMakeList.Width - 10
    End Sub

    Private Sub SPMain_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SPMain.SplitterMoved
        ResizeSplitter()
    End Sub

#End Region

    ''' <summary>
    ''' The order of the members matters: FillCbTypeOfPerson adds them to the combo box in this
    ''' order, so SelectedIndex 0 to 3 is compared directly against these values in every Select
    ''' Case on cbTypeOfPerson.
    ''' </summary>
    Public Enum PersonenTypen
        Angehörige
        Fachdienste
        Mitarbeiter
        Sonstige
    End Enum

    Private Sub FillCbTypeOfPerson()
        With cbTypeOfPerson

            ' Adds the boxed enum values themselves, so the combo box shows the member names and
            ' the index matches the enum value.
            For Each pTyp In [Enum].GetValues(GetType(PersonenTypen))
                .Items.Add(pTyp)
            Next

            Try

                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With
    End Sub


    ''' <summary>
    ''' The same filter controls (gbPatientenAuswahl, dtpVerstorbenNach, ckPatientAktiv,
    ''' ckPatientInAktiv) are reused with a different meaning for each category, and the matching
    ''' Fill method reads them with that meaning.
    ''' </summary>
    Private Sub cbTypeOfPerson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTypeOfPerson.SelectedIndexChanged
        ' Only Sonstige turns three-state back on below; every other category gets a plain
        ' two-state box.
        ckPatientInAktiv.ThreeState = False ' Für später bei Person nötig
        Select Case cbTypeOfPerson.SelectedIndex
            Case PersonenTypen.Angehörige
                gbPatientenAuswahl.Text = "Angehörige folgender Patienten:"
                lblVerstorbenAb.Text = "Verstorben seit dem: "

                ' The date filter starts switched off for relatives; Mitarbeiter leaves its check
                ' state as it was.
                dtpVerstorbenNach.Checked = False

                ckPatientAktiv.Text = "aktive Patienten"

                ckPatientInAktiv.Visible = True
                gbPatientenAuswahl.Visible = True
                gbFachdienste.Visible = False

            ' Only visibility is switched here, so the texts set for other categories stay on the
            ' hidden patient group.
            Case PersonenTypen.Fachdienste
                gbFachdienste.Visible = True
                gbPatientenAuswahl.Visible = False

            Case PersonenTypen.Mitarbeiter
                gbPatientenAuswahl.Text = "Mitarbeiterauswahl:"
                lblVerstorbenAb.Text = "mindestens im Team bis:"

                ckPatientAktiv.Text = "aktive Mitarbeiter"
                ' Staff selection starts with active staff; the inactive box is hidden, and
                ' FillMitarbeiter does not read either checkbox.
                ckPatientAktiv.Checked = True

                ckPatientInAktiv.Visible = False

                gbPatientenAuswahl.Visible = True
                gbFachdienste.Visible = False

            Case PersonenTypen.Sonstige
                gbPatientenAuswahl.Visible = True
                gbFachdienste.Visible = False

                gbPatientenAuswahl.Text = "Personenauswahl:"
                lblVerstorbenAb.Text = "Im System seit:"

                dtpVerstorbenNach.Checked = False

                ckPatientAktiv.Text = "Patient"
                ckPatientInAktiv.Visible = True
                ckPatientInAktiv.Text = "aktiv"
                ckPatientInAktiv.ThreeState = True
                ' In FillSonstige, Indeterminate means patients regardless of their active flag,
                ' Checked means only active and Unchecked means only inactive patients.
                ckPatientInAktiv.CheckState = CheckState.Indeterminate

        End Select
        ' Candidates of the previous category are discarded, because each Take method expects the
        ' node layout and tag meaning of its own category.
        tvAngehoerige.Nodes.Clear()
        lblGefunden.Text = ""
        _PersonCounter = 0
    End Sub

    Private Sub btnMakeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMakeList.Click
        ' The matching Fill method sets _PersonCounter, which the text below then reports.
        Select Case cbTypeOfPerson.SelectedIndex
            Case PersonenTypen.Angehörige
                FillAngehoerige()
            Case PersonenTypen.Fachdienste
                FillFachdienste()
            Case PersonenTypen.Mitarbeiter
                FillMitarbeiter()
            Case PersonenTypen.Sonstige
                FillSonstige()
        End Select

        'Info zur Anzahl gefundener Personen ausgeben
        Select Case _PersonCounter
            Case 0
                lblGefunden.Text = "nichts gefunden"
            Case 1
                lblGefunden.Text = "Eine Person gefunden"
            ' For relatives the count includes the parent patient nodes: one patient with two new
            ' relatives gives 3.
            Case Else
                lblGefunden.Text = "Insgesamt " & _PersonCounter & " Personen gefunden."
        End Select
    End Sub


    ''' <summary>
    ''' Builds patients as top-level nodes with their relatives who are not yet participants as
    ''' children; patients left without such relatives are removed again.
    ''' </summary>
    Private Sub FillAngehoerige()
        Me.Cursor = Cursors.WaitCursor

        _PersonCounter = 0
        tvAngehoerige.Nodes.Clear()


        Dim eid As Integer = _tblEvents.evtid


        ' The query stays deferred: each filter below composes another Where onto it, and the
        ' database is queried only once, when the For Each runs.
        Dim patient = From z In _db.tblPatienten Order By z.tblpersonen.perName1.Trim + z.tblpersonen.perName2
                      Select z


        If dtpVerstorbenNach.Checked Then
            ' Keeps only patients who have a death date on or after the chosen day; patients
            ' without a death date drop out.
            patient = From x In patient Where x.patSterbedatum IsNot Nothing And x.patSterbedatum.Value.Date >= dtpVerstorbenNach.Value.Date
        End If


        ' Filters only when exactly one box is checked: active only gives pataktiv = True,
        ' inactive only gives pataktiv = False. Both checked or neither checked keeps all
        ' patients.
        If (ckPatientAktiv.Checked Xor ckPatientInAktiv.Checked) Then patient = From z In patient Where z.pataktiv = ckPatientAktiv.Checked

        ' The search text has the form "name;place", e.g. "Meier;Bonn". The part before the first
        ' semicolon is matched against the names, the part after it against the place, and an
        ' empty part is ignored.
        If SucheTextBox.Text.Length > 0 Then
            Dim ss() As String = SucheTextBox.Text.Split(CChar(";"))

            Dim suchBeg As String = ss(0).Trim
            If suchBeg.Length > 0 Then
                ' A name matches when it appears in the patient's own names or in the names of any
                ' of the patient's relatives.
                patient = From x In patient Where (x.tblpersonen.perName1.Contains(suchBeg) _
                            Or x.tblpersonen.perName2.Contains(suchBeg) _
                            Or x.tblAngehoerige.Any(Function(y) y.tblpersonen.perName1.Contains(suchBeg) Or y.tblpersonen.perName2.Contains(suchBeg)))

            End If
            If ss.Count > 1 Then
                Dim suchOrt As String = "" & ss(1).Trim
                If (suchOrt.Length > 0) Then
                    ' The place filter likewise accepts the patient's place or the place of any
                    ' relative.
                    patient = From x In patient Where (x.tblpersonen.perort.Contains(suchOrt) Or _
                                       x.tblAngehoerige.Any(Function(y) y.tblpersonen.perort.Contains(suchOrt)))
                End If
            End If
        End If
        For Each pat In patient
            Dim p As tblPatienten = pat
            Try
                ' Patient node named "pat_<perid>" with patid as its Tag. It counts as a found
                ' person until it is removed below.
                Dim panode As TreeNode = MakeNode("pat", p.tblpersonen, , , p.patid)
                Dim counter As Integer = 0
                For Each agh In p.tblAngehoerige
                    Dim a As tblAngehoerige = agh
                    Dim angPerid As Integer = CInt(a.ang_Perid)
                    ' In-memory check against the loaded participants, which also catches
                    ' relatives added by TakeAngehoerige but not yet saved.
                    Dim ok = From x In _eventsPersonen Where x.evp_perID = angPerid
                    If ok.Count = 0 AndAlso a.tblpersonen IsNot Nothing Then
                        ' Child node named "ang_<perid>" with angid as its Tag and the trimmed
                        ' relationship text appended; TakeAngehoerige reads only nodes at this
                        ' level.
                        MakeNode("ang", a.tblpersonen, panode, a.tblAngehoerigenBeziehung.astText.Trim, a.angid)
                        counter += 1
                    End If
                Next
                ' A patient without new relatives is removed, and the count for its node is taken
                ' back so the total stays correct.
                If counter = 0 Then
                    panode.Remove()
                    _PersonCounter -= 1
                End If
            Catch ex As Exception

            End Try
        Next

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FillFachdienste()
        ' With ckGewaehlteFachdienste checked, specialists are offered grouped by the past events
        ' they took part in, instead of as a flat list.
        If ckGewaehlteFachdienste.Checked Then
            FillFachdiensteByHistory()
        Else
            Me.Cursor = Cursors.WaitCursor
            _PersonCounter = 0
            tvAngehoerige.Nodes.Clear()

            Dim eid As Integer = _tblEvents.evtid

            ' All specialist services, ordered by trimmed perName1, filtered by the same
            ' "name;place" search as the other categories but without any date filter.
            Dim fachdienste = From z In _db.tblfachdienste Order By z.tblpersonen.perName1.Trim Select z

            If SucheTextBox.Text.Length > 0 Then
                Dim ss() As String = SucheTextBox.Text.Split(CChar(";"))

                Dim suchBeg As String = ss(0).Trim
                If suchBeg.Length > 0 Then
                    fachdienste = From x In fachdienste Where (x.tblpersonen.perName1.Contains(suchBeg) Or x.tblpersonen.perName2.Contains(suchBeg))
                End If
                If ss.Count > 1 Then
                    Dim suchOrt As String = "" & ss(1).Trim
                    If (suchOrt.Length > 0) Then
                        fachdienste = From x In fachdienste Where (x.tblpersonen.perort.Contains(suchOrt))
                    End If
                End If
            End If
            For Each fd In fachdienste
                With fd
                    Try
                        Dim fdi As Integer = fd.fdi_perid
                        Dim ok = From x In _eventsPersonen Where x.evp_perID = fdi
                        If ok.Count = 0 AndAlso fd.tblpersonen IsNot Nothing Then
                            ' Top-level node "fdi_<perid>" with fdiid as its Tag, which
                            ' TakeFachdienste writes to evp_fdiid.
                            MakeNode("fdi", fd.tblpersonen, , , fd.fdiid)
                        End If
                    Catch ex As Exception

                    End Try
                End With
            Next
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The specialist services of the other events (held on or after dtpVeranstaltungenSeit when
    ''' it is checked) who are not yet participants, as children of their event's node.
    ''' </summary>
    Private Sub FillFachdiensteByHistory()
        Me.Cursor = Cursors.WaitCursor
        _PersonCounter = 0
        tvAngehoerige.Nodes.Clear()

        Dim eid As Integer = _tblEvents.evtid

        ' Participant rows of all other events that belong to a specialist service, newest event
        ' first and then by name. A specialist who attended several events appears under each of
        ' them.
        Dim teilnehmer = From z In _db.tblEventsPersons Where z.evp_evtid <> eid And z.tblfachdienste IsNot Nothing _
                         Order By z.tblEvents.evtDate Descending, z.tblfachdienste.tblpersonen.perName1.Trim Select z

        If dtpVeranstaltungenSeit.Checked Then
            ' Limits the history to events held on or after the chosen day.
            teilnehmer = From x In teilnehmer Where x.tblEvents.evtDate.Date >= dtpVeranstaltungenSeit.Value.Date
        End If

        If SucheTextBox.Text.Length > 0 Then
            Dim ss() As String = SucheTextBox.Text.Split(CChar(";"))

            Dim suchBeg As String = ss(0).Trim
            If suchBeg.Length > 0 Then
                teilnehmer = From x In teilnehmer Where (x.tblfachdienste.tblpersonen.perName1.Contains(suchBeg) Or x.tblfachdienste.tblpersonen.perName2.Contains(suchBeg))
            End If
            If ss.Count > 1 Then
                Dim suchOrt As String = "" & ss(1).Trim
                If (suchOrt.Length > 0) Then
                    teilnehmer = From x In teilnehmer Where (x.tblfachdienste.tblpersonen.perort.Contains(suchOrt))
                End If
            End If
        End If
        For Each tn In teilnehmer
            Try
                Dim fd As tblfachdienste = tn.tblfachdienste
                Dim fdi As Integer = fd.fdi_perid
                Dim ok = From x In _eventsPersonen Where x.evp_perID = fdi
                If ok.Count = 0 AndAlso fd.tblpersonen IsNot Nothing Then
                    ' Event nodes are keyed "evt_<evtid>" and looked up by that key, so each event
                    ' gets one node however many of its specialists qualify.
                    Dim evnode As TreeNode = tvAngehoerige.Nodes("evt_" & tn.evp_evtid)
                    If evnode Is Nothing Then
                        ' Added directly instead of through MakeNode, so event nodes do not count
                        ' toward _PersonCounter.
                        evnode = tvAngehoerige.Nodes.Add("evt_" & tn.evp_evtid, MakeNodeText(tn.tblEvents.evtText, ", ", tn.tblEvents.evtDate.ToShortDateString))
                    End If
                    ' Specialists are children of their event node, and TakeFachdiensteByHistory
                    ' reads only that child level.
                    MakeNode("fdi", fd.tblpersonen, evnode, , fd.fdiid)
                End If
            Catch ex As Exception

            End Try
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FillMitarbeiter()
        Me.Cursor = Cursors.WaitCursor

        _PersonCounter = 0
        tvAngehoerige.Nodes.Clear()


        Dim eid As Integer = _tblEvents.evtid


        Dim mitarbeiter = From z In _db.tblMitarbeiter Order By z.tblpersonen.perName1.Trim Select z

        If dtpVerstorbenNach.Checked Then
            ' Staff with no end date always pass; others pass when they stay active until the
            ' chosen day or later.
            mitarbeiter = From x In mitarbeiter Where x.mitaktivbis Is Nothing _
            Or x.mitaktivbis.Value.Date >= dtpVerstorbenNach.Value.Date
        End If

        If SucheTextBox.Text.Length > 0 Then
            Dim ss() As String = SucheTextBox.Text.Split(CChar(";"))

            Dim suchBeg As String = ss(0).Trim
            If suchBeg.Length > 0 Then
                mitarbeiter = From x In mitarbeiter Where (x.tblpersonen.perName1.Contains(suchBeg) Or x.tblpersonen.perName2.Contains(suchBeg))
            End If
            If ss.Count > 1 Then
                Dim suchOrt As String = "" & ss(1).Trim
                If (suchOrt.Length > 0) Then
                    mitarbeiter = From x In mitarbeiter Where (x.tblpersonen.perort.Contains(suchOrt))
                End If
            End If
        End If
        For Each ma In mitarbeiter
            With ma
                Try
                    Dim mai As Integer = ma.mit_perid
                    Dim ok = From x In _eventsPersonen Where x.evp_perID = mai
                    If ok.Count = 0 AndAlso ma.tblpersonen IsNot Nothing Then
                        ' Staff nodes also use the "fdi" prefix. TakeMitarbeiter reads only the
                        ' perid after the underscore and the Tag, which holds mitid here.
                        MakeNode("fdi", ma.tblpersonen, , , ma.mitid)
                    End If
                Catch ex As Exception

                End Try
            End With
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FillSonstige()
        Me.Cursor = Cursors.WaitCursor
        tvAngehoerige.Nodes.Clear()
        _PersonCounter = 0

        Dim eid As Integer = _tblEvents.evtid

        ' Persons with none of the other roles: no participation in any event, and no staff,
        ' specialist or relative row.
        Dim Personen = From z In _db.tblpersonen Order By z.perName1.Trim Select z

        ' Personen ohne Beziehungen zum PC herausfiltern
        Personen = From x In Personen Where x.tblEventsPersons.Count = 0
        Personen = From x In Personen Where x.tblMitarbeiter.Count = 0
        Personen = From x In Personen Where x.tblfachdienste.Count = 0
        Personen = From x In Personen Where x.tblAngehoerige.Count = 0


        If dtpVerstorbenNach.Checked Then
            ' For this category the date picker means the day the person was entered into the
            ' system.
            Personen = From x In Personen Where x.perinsertdate.Date >= dtpVerstorbenNach.Value.Date
        End If

        ' The "Patient" box restricts the result to patients, and the three-state box then selects
        ' by the first patient row's active flag; unchecked keeps only persons who are not
        ' patients.
        If ckPatientAktiv.Checked Then
            Personen = From x In Personen Where x.tblPatienten.Any
            Select Case ckPatientInAktiv.CheckState
                Case CheckState.Checked 'aktive
                    Personen = From x In Personen Where x.tblPatienten.FirstOrDefault.pataktiv
                Case CheckState.Unchecked ' Inaktive
                    Personen = From x In Personen Where Not x.tblPatienten.FirstOrDefault.pataktiv
                Case CheckState.Indeterminate ' alle

            End Select
        Else
            Personen = From x In Personen Where Not x.tblPatienten.Any
        End If

        If SucheTextBox.Text.Length > 0 Then
            Dim ss() As String = SucheTextBox.Text.Split(CChar(";"))

            Dim suchBeg As String = ss(0).Trim
            If suchBeg.Length > 0 Then
                Personen = From x In Personen Where (x.perName1.Contains(suchBeg) Or x.perName2.Contains(suchBeg))
            End If
            If ss.Count > 1 Then
                Dim suchOrt As String = "" & ss(1).Trim
                If (suchOrt.Length > 0) Then
                    Personen = From x In Personen Where (x.perort.Contains(suchOrt))
                End If
            End If
        End If

        For Each pers In Personen
            Dim Person As tblpersonen = pers

            Try
                ' The SQL filter above sees only saved participation, so this in-memory check is
                ' what hides persons taken earlier but not yet saved.
                Dim ok = From x In _eventsPersonen Where x.evp_perID = Person.perid
                If ok.Count = 0 Then
                    ' Top-level node "per_<perid>" with perid as its Tag; TakeSonstige uses only
                    ' the perid from the name.
                    MakeNode("per", pers, , , Person.perid)
                End If
            Catch ex As Exception

            End Try
        Next
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Erstellt einen Node in tvAngehoerige
    ''' </summary>
    ''' <param name="type">gibt bei der id-Bildung den Sachbezüglichen Buchstaben vor. 
    ''' Wenn kein Elternnode vorhanden ist , wird der typeBuchstabe vorangestellt.</param>
    ''' <param name="person">tblPersonen auf die verwiesen wird.</param>
    ''' <param name="ParentNode">dann wird der Node unter den Parent geordnet</param>
    ''' <param name="Beziehung">hängt den Wert einer Angehörigenbeziehung an den Text</param>
    ''' <param name="id">Wert der an den Tag übergeben wird.</param>
    ''' <returns>new Treenode</returns>
    ''' <remarks></remarks>
    Private Function MakeNode(ByVal type As String, ByVal person As tblpersonen, _
                               Optional ByVal ParentNode As TreeNode = Nothing, Optional ByVal Beziehung As String = Nothing, Optional ByVal id As Integer = 0) As TreeNode
        ' Counted before it is added, so a failed Add below still counts as found.
        Dim n As New TreeNode
        _PersonCounter += 1 ' Zähler für gefundene Personen

        With n
            .Tag = id
            ' Take methods split this name at "_" and take the second part as perid. The type
            ' prefixes contain no underscore, so "ang_4711" yields 4711.
            .Name = type & "_" & person.perid.ToString
            .Text = getShowNameByPerson(person) & ", " & person.perort
            If Beziehung IsNot Nothing Then
                .Text = .Text & "(" & Beziehung & ")"
            End If
            ' For persons who are patients with a death date, a marker character and that date are
            ' appended to the text.
            If person.tblPatienten.FirstOrDefault IsNot Nothing Then
                If person.tblPatienten.FirstOrDefault.patSterbedatum IsNot Nothing Then
                    .Text = .Text & " " & Chr(134) & CStr(person.tblPatienten.FirstOrDefault.patSterbedatum.Value.Date)
                End If

            End If
        End With

        Try
            If ParentNode Is Nothing Then
                'Node = (ist vorhanden bei wenn zwei Patienten gleiche Angehörige haben.)
                tvAngehoerige.Nodes.Add(n)
            Else
                ParentNode.Nodes.Add(n)
            End If
        Catch ex As Exception

        End Try


        ' Returned so callers can hang child nodes under it or remove it again, as FillAngehoerige
        ' does.
        Return n
    End Function

    Private Sub tvAngehoerige_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvAngehoerige.AfterCheck
        '' nur bei anwählen eines Elternnodes auch die Kindnodes auswählen
        For Each n As TreeNode In e.Node.Nodes
            ' Setting Checked on a child raises AfterCheck for that child too, so checking
            ' propagates through every level below the clicked node.
            n.Checked = e.Node.Checked
        Next
    End Sub

    ''' <summary>
    ''' Reads only the second level of the tree. A checked patient node adds nothing itself; it only
    ''' checks its relatives through AfterCheck.
    ''' </summary>
    Private Sub TakeAngehoerige()
        ' gehe alle Elternnodes durch
        For Each pn As TreeNode In tvAngehoerige.Nodes
            ' gehe alle Subnodes durch
            For Each n As TreeNode In pn.Nodes
                If n.Checked Then

                    Dim x As New tblEventsPersons
                    With x
                        ' Tag holds the angid written by MakeNode, and the perid comes from the
                        ' node name; both are converted implicitly to the entity's field types.
                        .evp_angid = n.Tag
                        Dim b() As String = n.Name.Split(CChar("_"))
                        .evp_perID = b(1)
                        .evp_evtid = _tblEvents.evtid
                        .evpUser = quatanexUser.UserName
                    End With
                    Try
                        ' Adding through the binding source appends to _eventsPersonen, so the
                        ' grid shows the row and the refill below hides the person. InsertOnSubmit
                        ' queues the same object in _db until Save.
                        Me.TblEventsPersonsBindingSource.Add(x)
                        _db.tblEventsPersons.InsertOnSubmit(x)
                    Catch ex As Exception

                    End Try

                End If

            Next
        Next
        ' Commits the added items before the tree is rebuilt and the grid is redrawn.
        Me.TblEventsPersonsBindingSource.EndEdit()
        tvAngehoerige.Nodes.Clear()

        dgvEventsPersons.DataSource = TblEventsPersonsBindingSource
        dgvEventsPersons.Refresh()

        ' Rebuilding the tree with the same filters drops the persons just taken, because they are
        ' now in _eventsPersonen.
        FillAngehoerige()
    End Sub

    Private Sub TakeFachdienste()
        If ckGewaehlteFachdienste.Checked Then
            TakeFachdiensteByHistory()
        Else

            ' gehe alle Elternnodes durch
            For Each fn As TreeNode In tvAngehoerige.Nodes
                ' Specialists without history are top-level nodes, so only the first level is read
                ' here.
                If fn.Checked Then

                    Dim x As New tblEventsPersons
                    With x
                        ' Tag holds fdiid, which links the participant row to the specialist
                        ' service.
                        .evp_fdiid = fn.Tag
                        Dim b() As String = fn.Name.Split(CChar("_"))
                        .evp_perID = b(1)
                        .evp_evtid = _tblEvents.evtid
                        .evpUser = quatanexUser.UserName
                    End With
                    Try
                        Me.TblEventsPersonsBindingSource.Add(x)
                        _db.tblEventsPersons.InsertOnSubmit(x)
                    Catch ex As Exception

                    End Try
                End If
            Next
            Me.TblEventsPersonsBindingSource.EndEdit()
            tvAngehoerige.Nodes.Clear()

            dgvEventsPersons.DataSource = TblEventsPersonsBindingSource
            dgvEventsPersons.Refresh()

            FillFachdienste()
        End If
    End Sub

    Private Sub TakeFachdiensteByHistory()
        ' gehe alle Elternnodes durch
        For Each pn As TreeNode In tvAngehoerige.Nodes
            ' gehe alle Subnodes durch
            For Each n As TreeNode In pn.Nodes
                If n.Checked Then

                    Dim x As New tblEventsPersons
                    With x
                        ' Specialist nodes are the children of the event nodes; the event nodes
                        ' themselves carry no Tag and are only containers.
                        .evp_fdiid = n.Tag
                        Dim b() As String = n.Name.Split(CChar("_"))
                        .evp_perID = b(1)
                        .evp_evtid = _tblEvents.evtid
                        .evpUser = quatanexUser.UserName
                    End With
                    Try
                        Me.TblEventsPersonsBindingSource.Add(x)
                        _db.tblEventsPersons.InsertOnSubmit(x)
                    Catch ex As Exception

                    End Try

                End If

            Next
        Next
        Me.TblEventsPersonsBindingSource.EndEdit()
        tvAngehoerige.Nodes.Clear()

        dgvEventsPersons.DataSource = TblEventsPersonsBindingSource
        dgvEventsPersons.Refresh()

        FillFachdiensteByHistory()
    End Sub

    Private Sub TakeMitarbeiter()
        ' gehe alle Elternnodes durch
        For Each fn As TreeNode In tvAngehoerige.Nodes
            If fn.Checked Then

                Dim x As New tblEventsPersons
                With x
                    ' Tag holds the mitid written by FillMitarbeiter, stored as the staff link of
                    ' the participant.
                    .evp_mitid = fn.Tag
                    Dim b() As String = fn.Name.Split(CChar("_"))
                    .evp_perID = b(1)
                    .evp_evtid = _tblEvents.evtid
                    .evpUser = quatanexUser.UserName
                End With
                Try
                    Me.TblEventsPersonsBindingSource.Add(x)
                    _db.tblEventsPersons.InsertOnSubmit(x)
                Catch ex As Exception

                End Try
            End If
        Next

        Me.TblEventsPersonsBindingSource.EndEdit()
        tvAngehoerige.Nodes.Clear()

        dgvEventsPersons.DataSource = TblEventsPersonsBindingSource
        dgvEventsPersons.Refresh()

        FillMitarbeiter()
    End Sub

    Private Sub TakeSonstige()
        ' gehe alle Elternnodes durch
        For Each fn As TreeNode In tvAngehoerige.Nodes
            If fn.Checked Then

                Dim x As New tblEventsPersons
                With x
                    ' Plain persons get no role link, only the perid from the node name.
                    Dim b() As String = fn.Name.Split(CChar("_"))
                    .evp_perID = b(1)
                    .evp_evtid = _tblEvents.evtid
                    .evpUser = quatanexUser.UserName
                End With
                Try
                    Me.TblEventsPersonsBindingSource.Add(x)
                    _db.tblEventsPersons.InsertOnSubmit(x)
                Catch ex As Exception

                End Try
            End If
        Next
        Me.TblEventsPersonsBindingSource.EndEdit()
        tvAngehoerige.Nodes.Clear()

        dgvEventsPersons.DataSource = Me.TblEventsPersonsBindingSource
        dgvEventsPersons.Refresh()

        FillSonstige()
    End Sub

    Private Sub btnAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuswahl.Click
        ' A text in the participant search means _eventsPersonen may hold only part of the
        ' participants. The Fill methods would then offer persons who already take part, and
        ' taking them again would insert a second row.
        If tbNameSuche.Text.Length > 0 Then
            msg(DialogArt.Exklamation, "Sie haben evtl. Ihre ausgesuchten Teilnehmer gefiltert. " & _
                                       "Sorgen Sie bitte dafür, dass alle Teilnehmer angezeigt werden (Suche ohne Inhalt), " & _
                                       "bevor Sie übernehmen, sonst könnten Duplikate entstehen.")
            Exit Sub
        End If


        ' Dispatches by category, and each Take method refills the tree of its own category
        ' afterwards.
        Select Case cbTypeOfPerson.SelectedIndex
            Case PersonenTypen.Angehörige
                TakeAngehoerige()
            Case PersonenTypen.Fachdienste
                TakeFachdienste()
            Case PersonenTypen.Mitarbeiter
                TakeMitarbeiter()
            Case PersonenTypen.Sonstige
                TakeSonstige()

        End Select

    End Sub

    Private Sub dgvEventsPersons_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEventsPersons.CellContentClick
        Dim cell As DataGridViewCell
        Try
            ' Header clicks have RowIndex -1, so Rows throws and the handler returns without doing
            ' anything.
            cell = dgvEventsPersons.Rows(e.RowIndex).Cells("dgv_evpBemerkung")
        Catch ex As Exception
            Exit Sub
        End Try
        ' Only a click inside the notes column opens the note editor; other columns keep their
        ' normal click behaviour.
        If dgvEventsPersons.Columns.Item(e.ColumnIndex).Name = cell.OwningColumn.Name Then
            With New fNotiz
                .Text = "Notizen zu " & dgvEventsPersons.Rows(e.RowIndex).Cells("evpName").Value & " für " & Me.Text
                .ExtraBtn.Visible = False
                .okBtn.Text = "Übernehmen"

                .CancelBtn.Text = "Abbrechen"
                .tbNotiz.Text = CStr(cell.Value)

                .ShowDialog()
                ' The edited text is written back only when the dialog was confirmed. Writing the
                ' cell updates the bound entity, which IsDirty and Save then see as an update.
                If Not .Cancel Then
                    cell.Value = .tbNotiz.Text
                End If
            End With
        End If

    End Sub

    Private Sub dgvEventsPersons_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEventsPersons.CellMouseEnter
        Try


            ' Inside the notes column the form's tooltip replaces the grid's cell tooltips and
            ' shows the note plus an edit hint; elsewhere it is cleared and the grid's tooltips
            ' are switched back on. Header cells make Rows throw, and the Catch ignores that.
            If dgvEventsPersons.Columns.Item(e.ColumnIndex).Name = "dgv_evpBemerkung" Then

                dgvEventsPersons.ShowCellToolTips = False

                Dim cell As DataGridViewCell = dgvEventsPersons.Rows(e.RowIndex).Cells("dgv_evpBemerkung")
                If cell.Value IsNot Nothing Then

                    myToolTip.SetToolTip(dgvEventsPersons, cell.Value & vbCrLf & vbCrLf & "klicken, um die Notiz zu bearbeiten...")

                Else
                    myToolTip.SetToolTip(dgvEventsPersons, "klicken, um eine Notiz zu erstellen...")
                End If

            Else
                myToolTip.SetToolTip(dgvEventsPersons, Nothing)
                dgvEventsPersons.ShowCellToolTips = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Having a handler for this event keeps the DataGridView from showing its default error dialog
    ''' for formatting or parsing errors.
    ''' </summary>
    Private Sub dgvEventsPersons_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvEventsPersons.DataError

    End Sub

    Private Sub tsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSave.Click
        Save()
    End Sub

    Private Sub tsDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDelete.Click
        Delete()
    End Sub

    Private Sub Save()
        ' Ending the edits first moves a cell still being edited into its entity, so SubmitChanges
        ' includes it.
        dgvEventsPersons.EndEdit()
        TblEventsPersonsBindingSource.EndEdit()
        Try
            ' Sends all queued inserts from the Take methods, the deletes from Delete and the
            ' edited notes in one call. On failure the message is shown and the changes stay
            ' pending, which FormClosing relies on.
            _db.SubmitChanges()

        Catch ex As Exception
            msg(DialogArt.Exklamation, ex.Message)
        End Try
    End Sub

    Private Sub Delete()
        ' Current is the row selected in the grid, or the row UserDeletingRow positioned on just
        ' before calling this.
        Dim this As tblEventsPersons = TblEventsPersonsBindingSource.Current
        If this IsNot Nothing Then
            If msg(DialogArt.Frage, "") = Microsoft.VisualBasic.MsgBoxResult.Yes Then
                Try
                    ' The database delete is only queued here and happens at the next Save;
                    ' RemoveCurrent takes the row out of _eventsPersonen at once.
                    _db.tblEventsPersons.DeleteOnSubmit(this)
                    Me.TblEventsPersonsBindingSource.RemoveCurrent()

                    ' A filled candidate tree is rebuilt so the removed participant becomes
                    ' selectable again; an empty tree is left as it is.
                    If tvAngehoerige.Nodes.Count > 0 Then
                        Select Case cbTypeOfPerson.SelectedIndex
                            Case PersonenTypen.Angehörige
                                FillAngehoerige()
                            Case PersonenTypen.Fachdienste
                                FillFachdienste()
                            Case PersonenTypen.Mitarbeiter
                                FillMitarbeiter()
                            Case PersonenTypen.Sonstige
                                FillSonstige()
                        End Select
                    End If

                Catch ex As Exception
                    msg(DialogArt.Exklamation, "Fehler beim Löschen.")
                End Try
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Dim veid As Integer = _tblEvents.evtid
        ' Same "name;place" format as the candidate search, but the parts are not trimmed here and
        ' the name part is matched against perName1 only.
        Dim suchBeg() As String = tbNameSuche.Text.Split(CChar(";"))

        'linq


        Try
            ' An empty text splits into one empty part, and Contains("") matches every row, so
            ' clearing the search reloads all participants of the event.
            If suchBeg.Length > 1 Then 'beide Suchbegriffe 
                If suchBeg(1).Length > 0 Then
                    _eventsPersonen = (From dvp In _db.tblEventsPersons Where dvp.evp_evtid = veid And _
                                             dvp.tblpersonen.perName1.Contains(suchBeg(0)) And _
                                             dvp.tblpersonen.perort.Contains(suchBeg(1)) _
                                             Select dvp).OrderBy(Function(y) y.tblpersonen.perName1).ToList
                Else
                    _eventsPersonen = (From dvp In _db.tblEventsPersons Where dvp.evp_evtid = veid And _
                                             dvp.tblpersonen.perName1.Contains(suchBeg(0)) _
                                             Select dvp).OrderBy(Function(y) y.tblpersonen.perName1).ToList
                End If

            Else
                _eventsPersonen = (From dvp In _db.tblEventsPersons Where dvp.evp_evtid = veid And _
                                       dvp.tblpersonen.perName1.Contains(suchBeg(0)) _
                                       Select dvp).OrderBy(Function(y) y.tblpersonen.perName1).ToList
            End If
            ' The category boxes narrow the list further, and several checked boxes must all hold.
            ' For example, Fachdienste together with Sonstige leaves nothing, because Sonstige
            ' requires that no specialist link is set.
            If ckFachdienste.Checked Then
                _eventsPersonen = _eventsPersonen.Where(Function(x) x.tblfachdienste IsNot Nothing).ToList

            End If
            If ckAngehörige.Checked Then
                _eventsPersonen = _eventsPersonen.Where(Function(x) x.tblAngehoerige IsNot Nothing).ToList
            End If
            If ckMitarbeiter.Checked Then
                _eventsPersonen = _eventsPersonen.Where(Function(x) x.tblMitarbeiter IsNot Nothing).ToList
            End If
            If ckSonstige.Checked Then
                _eventsPersonen = _eventsPersonen.Where(Function(x) x.tblMitarbeiter Is Nothing And x.tblfachdienste Is Nothing And x.tblAngehoerige Is Nothing).ToList
            End If
        Catch ex As Exception

        End Try

        ' The filtered list replaces _eventsPersonen, so it also becomes the exclusion list for
        ' the Fill methods; btnAuswahl refuses to take candidates while it is filtered.
        Me.TblEventsPersonsBindingSource.DataSource = _eventsPersonen
        Me.TblEventsPersonsBindingSource.ResetBindings(False)

    End Sub

    Private Sub tbEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEnd.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ends pending edits first so unfinished cell edits count, then reports whether the context
    ''' holds any insert, delete or update.
    ''' </summary>
    Public Function IsDirty() As Boolean
        dgvEventsPersons.EndEdit()
        TblEventsPersonsBindingSource.EndEdit()
        Dim x As ChangeSet = _db.GetChangeSet
        Return (x.Deletes.Count + x.Inserts.Count + x.Updates.Count) > 0
    End Function

    Private Sub dgvEventsPersons_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvEventsPersons.UserDeletingRow
        ' The grid's own row removal is cancelled so that Delete Key goes through the confirmation
        ' and DeleteOnSubmit as well, for the row the grid is deleting. Without this the row would
        ' vanish from the grid while the database row stays.
        e.Cancel = True
        ' Moves the binding source to the row the grid wants to delete, so Delete acts on that row
        ' and not on an earlier selection.
        TblEventsPersonsBindingSource.Position = e.Row.Index
        Delete()
    End Sub

End Class
