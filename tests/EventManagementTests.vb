' Builds rows through the LINQ to SQL context db and the part's TableAdapters, opens fTeilnehmer
' on an event, and drives it through controls found by name, answering its modal dialogs with
' Dialogs.Answer. Every name a test creates ends in the instance's key, so searching for key finds
' only that test's rows even when other tests have already filled the database. A typical test
' creates rows, calls Open, fills the tree with MakeList, moves checked nodes into the grid and
' saves with TakeAndSave, then reads back with Stored. The constructor points the settings at the
' configured database before the context is created.
Imports ucEventManagement
Imports ucEventManagement.quatanexDataSetTableAdapters

''' <summary>The participants of an event: fTeilnehmer and fNotiz, and the part's TableAdapters.</summary>
Public Class EventManagementTests

    ''' <summary>
    ''' One context per test instance. The helpers submit right after each insert, so ids such as
    ''' perid and fdiid are already set when an entity is returned.
    ''' </summary>
    Private ReadOnly db As EventManagementContextDataContext
    ''' <summary>
    ''' The "N" format gives 32 hex digits with no hyphens, and the first 8 are kept. Besides ending
    ''' names, the key also serves as the patients' patNummer.
    ''' </summary>
    Private ReadOnly key As String = Guid.NewGuid.ToString("N").Substring(0, 8)

    ''' <summary>
    ''' Mono's settings read no connection strings from the tests' configuration, so the part's
    ''' quatanexConnectionString setting gets the stand-in's here, as the program's App.config gives it.
    ''' </summary>
    Public Sub New()
        ' Runs before the context is created, so the setting already holds the configured
        ' connection string when anything built afterwards reads it.
        PointAtStandIn()
        db = New EventManagementContextDataContext
    End Sub

    Friend Shared Sub PointAtStandIn()
        ' My.MySettings lives in the other assembly and is not public, so it is reached by
        ' reflection. Default is a Shared property, which is why GetValue gets Nothing as its
        ' instance.
        Dim settings = GetType(fTeilnehmer).Assembly.GetType("ucEventManagement.My.MySettings").GetProperty("Default").GetValue(Nothing)
        ' The indexer changes the setting only in memory. If the configuration has no entry under
        ' this name, ConnectionStrings returns Nothing and reading ConnectionString throws, so the
        ' test fails in its constructor.
        CType(settings, Configuration.ApplicationSettingsBase)("quatanexConnectionString") = Configuration.ConfigurationManager.ConnectionStrings("ucEventManagement.My.MySettings.quatanexConnectionString").ConnectionString
    End Sub

    ''' <summary>A name no other test uses.</summary>
    Private Function Name(ByVal text As String) As String
        ' For example, with key "ab12cd34", Name("Gast") is "Gastab12cd34".
        Return text & key
    End Function

    Private Function NewPerson(ByVal name1 As String, Optional ByVal ort As String = "Köln", Optional ByVal name2 As String = "Vorname") As tblpersonen
        ' Reuses the first country and salutation in the database, or makes one when the table is
        ' empty. A new one is inserted through its association by the same SubmitChanges as the
        ' person.
        Dim land = db.tbllaender.FirstOrDefault
        If land Is Nothing Then
            land = New tbllaender With {.lndname = "Deutschland", .lndaktiv = True}
            db.tbllaender.InsertOnSubmit(land)
        End If
        Dim anrede = db.tblanreden.FirstOrDefault
        If anrede Is Nothing Then
            anrede = New tblanreden With {.anranrede = "Frau"}
            db.tblanreden.InsertOnSubmit(anrede)
        End If
        ' Only perName1 gets the key. The grid therefore shows "Name1key, Vorname", and tree nodes
        ' add the place, as in "Name1key, Vorname, Köln".
        Dim p As New tblpersonen With {.perName1 = Name(name1), .perName2 = name2, .perort = ort, .tbllaender = land, .tblanreden = anrede, .perinsertdate = Now}
        db.tblpersonen.InsertOnSubmit(p)
        db.SubmitChanges()
        Return p
    End Function

    Private Function NewFachdienst(ByVal name1 As String, Optional ByVal ort As String = "Köln") As tblfachdienste
        ' NewPerson has already submitted the person, so the service's own SubmitChanges inserts
        ' only the service row.
        Dim f As New tblfachdienste With {.tblpersonen = NewPerson(name1, ort), .fdiaktiv = True}
        db.tblfachdienste.InsertOnSubmit(f)
        db.SubmitChanges()
        Return f
    End Function

    ''' <summary>An event as the start makes and lists it: Insert, then the row from GetData.</summary>
    Private Function NewEvent(Optional ByVal datum As Date = Nothing, Optional ByVal titel As String = "Sommerfest") As quatanexDataSet.tblEventsRow
        ' The title gets the key, so the row can be picked out again among every test's events.
        Dim text = Name(titel)
        Dim adapter As New tblEventsTableAdapter
        ' An omitted datum is the default Date, and comparing against Nothing catches it, so the
        ' event is dated today.
        adapter.Insert(text, If(datum = Nothing, Today, datum), "Köln", "test", Nothing)
        ' The adapter's Insert returns no row, so the new event is found by its unique title.
        ' Single throws if the insert failed or the title turned up twice.
        Return adapter.GetData.Single(Function(r) text.Equals(r("evtText")))
    End Function

    Private Function AddParticipant(ByVal evt As quatanexDataSet.tblEventsRow, ByVal person As tblpersonen, Optional ByVal fachdienst As tblfachdienste = Nothing) As tblEventsPersons
        ' The ids are set directly rather than through associations. evp_fdiid stays null unless a
        ' service is given, which is what the Sonstige test checks for.
        Dim evp As New tblEventsPersons With {.evp_perID = person.perid, .evp_evtid = evt.evtid, .evpUser = "test"}
        If fachdienst IsNot Nothing Then evp.evp_fdiid = fachdienst.fdiid
        db.tblEventsPersons.InsertOnSubmit(evp)
        db.SubmitChanges()
        Return evp
    End Function

    Private Function NewPatient(ByVal name1 As String, ByVal aktiv As Boolean, Optional ByVal sterbedatum As Date? = Nothing) As tblPatienten
        ' pataktiv and patSterbedatum are what the relatives' list filters on in the tests below.
        Dim pat As New tblPatienten With {.tblpersonen = NewPerson(name1), .patNummer = key, .patInsertUser = "test", .patGeburtstag = #1/1/1940#, .pataktiv = aktiv, .patSterbedatum = sterbedatum}
        db.tblPatienten.InsertOnSubmit(pat)
        db.SubmitChanges()
        Return pat
    End Function

    Private Function NewAngehoeriger(ByVal patient As tblPatienten, ByVal name1 As String) As tblAngehoerige
        ' A new relationship is created for each relative and submitted first, so its astid exists
        ' when the relative row uses it. Its text is what the tree shows in parentheses after the
        ' relative.
        Dim beziehung As New tblAngehoerigenBeziehung With {.astText = "Tochter"}
        db.tblAngehoerigenBeziehung.InsertOnSubmit(beziehung)
        db.SubmitChanges()
        Dim ang As New tblAngehoerige With {.ang_patid = patient.patid, .ang_Perid = NewPerson(name1).perid, .ang_astid = beziehung.astid}
        db.tblAngehoerige.InsertOnSubmit(ang)
        db.SubmitChanges()
        Return ang
    End Function

    Private Function NewMitarbeiter(ByVal name1 As String, ByVal aktivbis As Date?) As Integer
        Dim adapter As New tblMitarbeiterTableAdapter
        Dim person = NewPerson(name1)
        ' The employee goes in through the adapter rather than db, so the context does not track
        ' it. The next line queries the database for the mitid that was assigned. aktivbis is the
        ' end of team membership, and Nothing means no end.
        adapter.Insert(person.perid, #1/1/1970#, Nothing, True, #1/1/2020#, aktivbis, Nothing, Nothing, False)
        Return db.tblMitarbeiter.Single(Function(m) m.mit_perid = person.perid).mitid
    End Function

    ''' <summary>The participants of the event as stored.</summary>
    Private Function Stored(ByVal evt As quatanexDataSet.tblEventsRow) As List(Of tblEventsPersons)
        ' A fresh context reads what the form actually wrote. db's identity cache would return its
        ' own, older copies of rows it already tracks.
        Return New EventManagementContextDataContext().tblEventsPersons.Where(Function(x) x.evp_evtid = evt.evtid).ToList
    End Function

    ''' <summary>"Liste erstellen" for a type, with the search text.</summary>
    Private Shared Function MakeList(ByVal f As fTeilnehmer, ByVal typ As fTeilnehmer.PersonenTypen, ByVal suche As String, Optional ByVal setUp As Action = Nothing) As TreeView
        ' The enum value is used as the combo box index, so the combo's item order has to match
        ' PersonenTypen.
        Find(Of ComboBox)(f, "cbTypeOfPerson").SelectedIndex = typ
        Find(Of TextBox)(f, "SucheTextBox").Text = suche
        ' Filters are set last, after the type and search text and just before the list is made.
        If setUp IsNot Nothing Then setUp()
        Find(Of Button)(f, "btnMakeList").PerformClick()
        ' The same tree holds the results for every person type.
        Return Find(Of TreeView)(f, "tvAngehoerige")
    End Function

    ''' <summary>"Auswahl übernehmen" with the nodes checked, then Speichern.</summary>
    Private Shared Sub TakeAndSave(ByVal f As fTeilnehmer, ByVal ParamArray nodes() As TreeNode)
        For Each n In nodes
            n.Checked = True
        Next
        ' Moves the checked nodes into the participants' grid. tsSave then writes the grid to the
        ' database.
        Find(Of Button)(f, "btnAuswahl").PerformClick()
        Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tsSave").PerformClick()
    End Sub

    Private Shared Function Texts(ByVal nodes As TreeNodeCollection) As List(Of String)
        Return nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToList
    End Function

    Private Shared Function Open(ByVal evt As quatanexDataSet.tblEventsRow) As fTeilnehmer
        Dim f As New fTeilnehmer With {.tblEvents = evt}
        ' Show raises Load, and DoEvents processes the pending messages, so the grid is filled
        ' before the test reads it.
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal controlName As String) As T
        ' Single throws when the name is missing or occurs twice, so a renamed control fails the
        ' test right away.
        Return Dialogs.AllControls(f).OfType(Of T).Single(Function(c) c.Name = controlName)
    End Function

    Private Shared Function Names(ByVal f As fTeilnehmer) As List(Of String)
        ' Reads the names in the order the grid shows them.
        Return Find(Of DataGridView)(f, "dgvEventsPersons").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("evpName").Value)).ToList
    End Function

    <Fact>
    Public Sub FormZeigtDieVeranstaltungUndIhreTeilnehmerNachNamenGeordnet()
        Dim evt = NewEvent()
        ' Zander is inserted before Adler, yet Adler is expected first, so the ordering comes from
        ' the form and not from insertion order.
        AddParticipant(evt, NewPerson("Zander", , "Uwe"))
        AddParticipant(evt, NewPerson("Adler", , "Eva"))
        Dim f = Open(evt)
        Assert.Equal(evt.evtText, Find(Of Label)(f, "lblTitel").Text)
        Assert.Equal({Name("Adler") & ", Eva", Name("Zander") & ", Uwe"}, Names(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FormOhneVeranstaltungMeldetUndSchliesst()
        Dim f As New fTeilnehmer
        ' The form is shown without tblEvents. The one message box is answered with OK, and the
        ' form is expected to close itself.
        Dim texts = Dialogs.Answer(Sub() f.Show(), Dialogs.Click(DialogResult.OK))
        Assert.Equal({"Keine Veranstaltung gewählt - Bitte wählen Sie eine Veranstaltung aus!"}, texts)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AngehoerigeAktiverPatientenUebernehmen()
        Dim evt = NewEvent()
        Dim aktiv = NewPatient("Patient", True)
        Dim tochter = NewAngehoeriger(aktiv, "Tochter")
        ' The son is already a participant and the inactive patient's grandchild is filtered out
        ' by the check boxes, so only the daughter should be offered.
        AddParticipant(evt, NewAngehoeriger(aktiv, "Sohn").tblpersonen)
        NewAngehoeriger(NewPatient("Inaktiv", False), "Enkel")
        Dim f = Open(evt)
        ' The search text is the key and a place separated by ";", so only people in Köln match.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Angehörige, key & ";Köln",
                            Sub()
                                Find(Of CheckBox)(f, "ckPatientAktiv").Checked = True
                                Find(Of CheckBox)(f, "ckPatientInAktiv").Checked = False
                            End Sub)
        Assert.Equal({Name("Patient") & ", Vorname, Köln"}, Texts(tree.Nodes))
        Assert.Equal({Name("Tochter") & ", Vorname, Köln(Tochter)"}, Texts(tree.Nodes(0).Nodes))
        ' The count includes the patient node and its one child: 1 + 1 gives the 2 in the label.
        Assert.Equal("Insgesamt 2 Personen gefunden.", Find(Of Label)(f, "lblGefunden").Text)
        TakeAndSave(f, tree.Nodes(0).Nodes(0))
        ' The saved row carries the relative's angid and the logged-in user's name, not the "test"
        ' user the helpers write.
        Dim neu = Stored(evt).Single(Function(x) x.evp_perID = tochter.ang_Perid)
        Assert.Equal(tochter.angid, neu.evp_angid)
        Assert.Equal(uc_Detail.main.QuatanexUser.UserName, neu.evpUser)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AngehoerigeVerstorbenerPatienten()
        Dim evt = NewEvent()
        NewAngehoeriger(NewPatient("Frueh", True, #1/5/2020#), "Tochter")
        NewAngehoeriger(NewPatient("Spaet", True, #3/5/2026#), "Sohn")
        Dim f = Open(evt)
        ' The picker's value lies between the two death dates, so only the patient who died after
        ' it is listed. The node text then ends with a marker character and the death date.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Angehörige, key,
                            Sub()
                                Dim dtp = Find(Of DateTimePicker)(f, "dtpVerstorbenNach")
                                dtp.Value = #1/1/2026#
                                dtp.Checked = True
                            End Sub)
        Assert.Equal({Name("Spaet") & ", Vorname, Köln " & Chr(134) & CStr(#3/5/2026#)}, Texts(tree.Nodes))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FachdiensteUebernehmen()
        Dim evt = NewEvent()
        Dim koeln = NewFachdienst("Pflegedienst")
        NewFachdienst("Hausarzt", "Bonn")
        Dim dabei = NewFachdienst("Apotheke")
        AddParticipant(evt, dabei.tblpersonen, dabei)
        Dim f = Open(evt)
        ' The Bonn service fails the place filter, and the pharmacy is already a participant, so
        ' one node is left.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Fachdienste, key & ";Köln")
        Assert.Equal({Name("Pflegedienst") & ", Vorname, Köln"}, Texts(tree.Nodes))
        ' With one hit the label uses its singular wording instead of "Insgesamt n Personen
        ' gefunden.".
        Assert.Equal("Eine Person gefunden", Find(Of Label)(f, "lblGefunden").Text)
        TakeAndSave(f, tree.Nodes(0))
        Assert.Equal(koeln.fdiid, Stored(evt).Single(Function(x) x.evp_perID = koeln.fdi_perid).evp_fdiid)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FachdiensteAusAnderenVeranstaltungenUebernehmen()
        Dim frueher = NewEvent(#2/1/2026#)
        Dim alt = NewEvent(#2/1/2020#, "Winterfest")
        Dim neu = NewFachdienst("Pflegedienst")
        Dim dabei = NewFachdienst("Apotheke")
        AddParticipant(frueher, neu.tblpersonen, neu)
        AddParticipant(frueher, dabei.tblpersonen, dabei)
        Dim altdienst = NewFachdienst("Altdienst")
        AddParticipant(alt, altdienst.tblpersonen, altdienst)
        AddParticipant(frueher, NewPerson("Gast"))
        ' A third event carries the default title, so the earlier event keeps the "Sommerfest"
        ' title the assertion below expects.
        Dim evt = NewEvent(, "Herbstfest")
        AddParticipant(evt, dabei.tblpersonen, dabei)
        Dim f = Open(evt)
        ' ckGewaehlteFachdienste lists services that took part in events since the picker's date.
        ' Each such event becomes a node "title, date" with its services as children.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Fachdienste, key,
                            Sub()
                                Find(Of CheckBox)(f, "ckGewaehlteFachdienste").Checked = True
                                Dim dtp = Find(Of DateTimePicker)(f, "dtpVeranstaltungenSeit")
                                dtp.Value = #1/1/2026#
                                dtp.Checked = True
                            End Sub)
        ' The older event falls before the picker's date, Gast is no service, and the pharmacy
        ' already takes part in evt. That leaves one event node with one child.
        Assert.Equal({Name("Sommerfest") & ", " & #2/1/2026#.ToShortDateString}, Texts(tree.Nodes))
        Assert.Equal({Name("Pflegedienst") & ", Vorname, Köln"}, Texts(tree.Nodes(0).Nodes))
        ' Only the event node is checked, yet the service underneath it is stored, so taking a
        ' parent takes its children. Afterwards the tree is empty.
        TakeAndSave(f, tree.Nodes(0))
        Assert.Equal(neu.fdiid, Stored(evt).Single(Function(x) x.evp_perID = neu.fdi_perid).evp_fdiid)
        Assert.Empty(tree.Nodes)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MitarbeiterImTeamBisUebernehmen()
        Dim evt = NewEvent()
        Dim aktiv = NewMitarbeiter("Aktiv", Nothing)
        Dim bisSommer = NewMitarbeiter("Sommer", #7/1/2026#)
        NewMitarbeiter("Ehemalig", #1/1/2025#)
        Dim f = Open(evt)
        ' For employees the same picker filters on the team end date. The former employee's end
        ' lies before the picker and is excluded, while no end date or a later one stays listed.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Mitarbeiter, key,
                            Sub()
                                Dim dtp = Find(Of DateTimePicker)(f, "dtpVerstorbenNach")
                                dtp.Value = #6/1/2026#
                                dtp.Checked = True
                            End Sub)
        Assert.Equal({Name("Aktiv") & ", Vorname, Köln", Name("Sommer") & ", Vorname, Köln"}, Texts(tree.Nodes))
        TakeAndSave(f, tree.Nodes(1))
        ' Single also proves that taking one node stored exactly one row.
        Assert.Equal(bisSommer, Stored(evt).Single.evp_mitid)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SonstigeOhneAndereRolleUebernehmen()
        Dim evt = NewEvent()
        Dim gast = NewPerson("Gast")
        NewFachdienst("Pflegedienst")
        NewPatient("Patient", True)
        Dim f = Open(evt)
        ' Sonstige leaves out people who have a service role. With ckPatientAktiv cleared,
        ' patients are left out too, so only the guest remains.
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Sonstige, key, Sub() Find(Of CheckBox)(f, "ckPatientAktiv").Checked = False)
        Assert.Equal({Name("Gast") & ", Vorname, Köln"}, Texts(tree.Nodes))
        ' Checking ckPatientAktiv switches the list to active patients, and the guest drops out.
        tree = MakeList(f, fTeilnehmer.PersonenTypen.Sonstige, key, Sub() Find(Of CheckBox)(f, "ckPatientAktiv").Checked = True)
        Assert.Equal({Name("Patient") & ", Vorname, Köln"}, Texts(tree.Nodes))
        tree = MakeList(f, fTeilnehmer.PersonenTypen.Sonstige, key, Sub() Find(Of CheckBox)(f, "ckPatientAktiv").Checked = False)
        TakeAndSave(f, tree.Nodes(0))
        Dim neu = Stored(evt).Single
        Assert.Equal(gast.perid, neu.evp_perID)
        ' A person taken as Sonstige gets no relative, service or employee id.
        Assert.Null(neu.evp_angid)
        Assert.Null(neu.evp_fdiid)
        Assert.Null(neu.evp_mitid)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub UebernehmenBeiGefilterterSucheWirdAbgelehnt()
        Dim evt = NewEvent()
        NewFachdienst("Pflegedienst")
        Dim f = Open(evt)
        Dim tree = MakeList(f, fTeilnehmer.PersonenTypen.Fachdienste, key)
        ' A text in the grid's name filter makes the form refuse the selection with a warning, and
        ' the grid stays empty.
        Find(Of TextBox)(f, "tbNameSuche").Text = "x"
        tree.Nodes(0).Checked = True
        Dim texts = Dialogs.Answer(Sub() Find(Of Button)(f, "btnAuswahl").PerformClick(), Dialogs.Click(DialogResult.OK))
        Assert.StartsWith("Sie haben evtl. Ihre ausgesuchten Teilnehmer gefiltert.", texts.Single)
        Assert.Empty(Names(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TeilnehmerSucheNachNameOrtUndArt()
        Dim evt = NewEvent()
        Dim fd = NewFachdienst("Pflegedienst", "Bonn")
        AddParticipant(evt, fd.tblpersonen, fd)
        AddParticipant(evt, NewPerson("Gast", "Bonn"))
        AddParticipant(evt, NewPerson("Nachbar", "Köln"))
        Dim f = Open(evt)
        ' Gast and the service are in Bonn and Nachbar is in Köln, so two of the three
        ' participants match.
        Find(Of TextBox)(f, "tbNameSuche").Text = key & ";Bonn"
        Find(Of Button)(f, "btnSearch").PerformClick()
        Assert.Equal({Name("Gast") & ", Vorname", Name("Pflegedienst") & ", Vorname"}, Names(f))
        ' ckFachdienste narrows the grid search to service participants.
        Find(Of CheckBox)(f, "ckFachdienste").Checked = True
        Find(Of Button)(f, "btnSearch").PerformClick()
        Assert.Equal({Name("Pflegedienst") & ", Vorname"}, Names(f))
        Find(Of CheckBox)(f, "ckFachdienste").Checked = False
        Find(Of CheckBox)(f, "ckSonstige").Checked = True
        ' With ckSonstige and the key alone, the place filter is gone and the service is left out.
        Find(Of TextBox)(f, "tbNameSuche").Text = key
        Find(Of Button)(f, "btnSearch").PerformClick()
        Assert.Equal({Name("Gast") & ", Vorname", Name("Nachbar") & ", Vorname"}, Names(f))
        f.Dispose()
    End Sub

    ''' <summary>Clicks the note cell of the first participant, as a user's click on its button.</summary>
    Private Shared Sub ClickNote(ByVal f As fTeilnehmer)
        Dim grid = Find(Of DataGridView)(f, "dgvEventsPersons")
        ' Column index of the note column, and row 0.
        Dim args As New DataGridViewCellEventArgs(grid.Columns("dgv_evpBemerkung").Index, 0)
        ' OnCellContentClick is protected, so it is invoked by reflection. That raises
        ' CellContentClick just as a user's click on the cell would.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    ''' <summary>Types the text into fNotiz and clicks the button with that text.</summary>
    Private Shared Function Notiz(ByVal text As String, ByVal button As String) As Action(Of Form)
        Return Sub(n)
                   Dim tb = Find(Of TextBox)(n, "tbNotiz")
                   tb.Text = text
                   ' Modified marks the text as edited, since fNotiz checks it when deciding
                   ' whether to ask about discarding changes.
                   tb.Modified = True
                   Dim b = Dialogs.AllControls(n).OfType(Of Button).Single(Function(x) x.Text = button)
                   ' BeginInvoke queues the click so this handler returns first. The click then
                   ' runs inside the dialog's own modal loop, and any dialog it opens is seen by
                   ' the next timer tick.
                   n.BeginInvoke(Sub() b.PerformClick())
               End Sub
    End Function

    <Fact>
    Public Sub NotizUebernehmenSchreibtDenTextInDieZeile()
        Dim evt = NewEvent()
        AddParticipant(evt, NewPerson("Gast"))
        Dim f = Open(evt)
        Dim cell = Find(Of DataGridView)(f, "dgvEventsPersons").Rows(0).Cells("dgv_evpBemerkung")
        Dim vorher = cell.Value
        ' Cancelled without an edit: the note stays as it was.
        Dialogs.Answer(Sub() ClickNote(f), Sub(n) n.BeginInvoke(Sub() Dialogs.AllControls(n).OfType(Of Button).Single(Function(x) x.Text = "Abbrechen").PerformClick()))
        Assert.Equal(vorher, cell.Value)
        Dim texts = Dialogs.Answer(Sub() ClickNote(f), Notiz("bringt Kuchen mit", "Übernehmen"))
        ' fNotiz's title names the participant and the form's title.
        Assert.Equal({"Notizen zu " & Name("Gast") & ", Vorname für " & f.Text}, texts)
        Assert.Equal("bringt Kuchen mit", Find(Of DataGridView)(f, "dgvEventsPersons").Rows(0).Cells("dgv_evpBemerkung").Value)
        ' Cancelling after an edit asks whether to discard. Yes discards, so texts(1) is that
        ' question and the cell keeps its earlier text.
        texts = Dialogs.Answer(Sub() ClickNote(f), Notiz("anders", "Abbrechen"), Dialogs.Click(DialogResult.Yes))
        Assert.Equal("Sollen die Änderungen am Text wirklich verworfen werden?", texts(1))
        Assert.Equal("bringt Kuchen mit", Find(Of DataGridView)(f, "dgvEventsPersons").Rows(0).Cells("dgv_evpBemerkung").Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub LoeschenNachFrageUndSchliessenMitJaSpeichert()
        Dim evt = NewEvent()
        AddParticipant(evt, NewPerson("Gast"))
        Dim f = Open(evt)
        Dim texts = Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tsDelete").PerformClick(), Dialogs.Click(DialogResult.Yes))
        ' After the confirmed delete the row is gone from the grid but still in the database until
        ' a save.
        Assert.Equal({"Wirklich löschen?"}, texts)
        Assert.Empty(Names(f))
        Assert.Single(Stored(evt))
        ' Yes to the closing question saves the deletion before the form closes, so nothing stays
        ' stored.
        texts = Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tbEnd").PerformClick(), Dialogs.Click(DialogResult.Yes))
        Assert.StartsWith("Ihre Änderungen gehen verloren", texts.Single)
        Assert.True(f.IsDisposed)
        Assert.Empty(Stored(evt))
    End Sub

    <Fact>
    Public Sub SchliessenMitAbbrechenBleibtUndMitNeinVerwirft()
        Dim evt = NewEvent()
        AddParticipant(evt, NewPerson("Gast"))
        Dim f = Open(evt)
        Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tsDelete").PerformClick(), Dialogs.Click(DialogResult.Yes))
        ' Cancel keeps the form open. No then closes it without saving, so the deleted row is
        ' still stored.
        Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tbEnd").PerformClick(), Dialogs.Click(DialogResult.Cancel))
        Assert.False(f.IsDisposed)
        Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tbEnd").PerformClick(), Dialogs.Click(DialogResult.No))
        Assert.True(f.IsDisposed)
        Assert.Single(Stored(evt))
    End Sub

    <Fact>
    Public Sub SchliessenMitJaBleibtOffenWennDasSpeichernScheitert()
        Dim evt = NewEvent()
        AddParticipant(evt, NewPerson("Gast"))
        Dim f = Open(evt)
        ' Longer than the 2000 characters of evpBemerkung, so SubmitChanges fails.
        Dialogs.Answer(Sub() ClickNote(f), Notiz(New String("x"c, 2001), "Übernehmen"))
        ' Yes tries to save. The failed SubmitChanges shows a second dialog, answered with OK, and
        ' the form stays open with its changes unsaved.
        Dim texts = Dialogs.Answer(Sub() Find(Of ToolStrip)(f, "BNPersonenEvents").Items("tbEnd").PerformClick(), Dialogs.Click(DialogResult.Yes), Dialogs.Click(DialogResult.OK))
        Assert.Equal(2, texts.Count)
        Assert.False(f.IsDisposed)
        Assert.True(f.IsDirty)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DieEntfTasteLoeschtDieZeileDesGridsUndNichtDieAktuelle()
        Dim evt = NewEvent()
        AddParticipant(evt, NewPerson("Adler"))
        AddParticipant(evt, NewPerson("Zander"))
        Dim f = Open(evt)
        Dim grid = Find(Of DataGridView)(f, "dgvEventsPersons")
        ' The grid asks its UserDeletingRow handlers about the second row while the first is current.
        Dim raise = GetType(DataGridView).GetMethod("OnUserDeletingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Row 1 is deleted while row 0 is current, and the grid must remove the row it was given.
        Dialogs.Answer(Sub() raise.Invoke(grid, {New DataGridViewRowCancelEventArgs(grid.Rows(1))}), Dialogs.Click(DialogResult.Yes))
        Assert.Equal({Name("Adler") & ", Vorname"}, Names(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TableAdapterGibtDieEingefuegteVeranstaltungZurueck()
        Dim evt = NewEvent(#6/1/2026#)
        ' The values read back from GetData are the ones passed to Insert.
        Assert.Equal(#6/1/2026#, evt.evtDate)
        Assert.Equal("Köln", evt.evtOrt)
    End Sub

End Class
