Imports System.Data.Linq
Imports uc_Detail
Imports selvolio.net

''' <summary>A detail control as the program's modules make them: it inherits uc_detail.</summary>
Public Class ParameterDetail
    Inherits uc_Detail.uc_detail

    ''' <summary>
    ''' The tests read this box's Text and Enabled state to see what the base control did after each
    ''' change of id.
    ''' </summary>
    Public ReadOnly txtName As New TextBox With {.Name = "txtName"}
    ''' <summary>
    ''' Record is typed Object, so the late-bound parName read and DeleteExisting's GetType work for
    ''' any row the tests put here, including the tblanreden row in the failing-delete test.
    ''' </summary>
    Public Record As Object

    Public Sub New()
        Controls.Add(txtName)
    End Sub

    ''' <summary>
    ''' The id = 0 test relies on this leaving txtName empty.
    ''' </summary>
    Public Overrides Sub ClearForm()
        txtName.Text = ""
    End Sub

    Public Overrides Sub FillUnboundControls()
        ' The row is looked up by the base control's id, through its own context db. Single throws
        ' if no row has that parid.
        Record = db.GetTable(Of tblParameter).Single(Function(p) p.parid = id)
        txtName.Text = Record.parName
    End Sub

    ''' <summary>
    ''' DeleteOnSubmit on a row that is only pending insert takes it out of the pending inserts.
    ''' That is why IsDirty turns False after a new record is aborted.
    ''' </summary>
    Public Overrides Sub DeleteAdded()
        db.GetTable(Of tblParameter).DeleteOnSubmit(Record)
    End Sub

    Public Overrides Sub DeleteExisting()
        ' The table is chosen by the runtime type of Record. This lets the same override delete a
        ' tblanreden row as well as a tblParameter row.
        db.GetTable(Record.GetType).DeleteOnSubmit(Record)
    End Sub
End Class

Public Class UcDetailTests

    ''' <summary>
    ''' The configured connection string is parsed once. Its parts feed InitDb, and the helper
    ''' contexts here and in ZalranexToolsTests use it whole.
    ''' </summary>
    Friend Shared ReadOnly Server As New Data.SqlClient.SqlConnectionStringBuilder(Configuration.ConfigurationManager.ConnectionStrings("selvolio.net.My.MySettings.quatanexConnectionString").ConnectionString)

    Friend Shared Function NewDetail() As ParameterDetail
        Dim detail As New ParameterDetail
        ' The server, user, password and catalog come from the configured string, so the control's
        ' db reaches the same database as the helper contexts.
        detail.InitDb(Server.DataSource, True, Server.UserID, Server.Password, Server.InitialCatalog)
        Return detail
    End Function

    Friend Shared Function StoredParameter(ByVal name As String) As tblParameter
        Dim db As New DataContext(Server.ConnectionString)
        ' An eight-character Guid suffix keeps names apart across runs. For example, "Anzeige"
        ' becomes "Anzeige" followed by eight hex digits. Callers use the parid the row has after
        ' SubmitChanges.
        Dim p As New tblParameter With {.parBereich = "TEST", .parName = name & Guid.NewGuid.ToString("N").Substring(0, 8)}
        db.GetTable(Of tblParameter).InsertOnSubmit(p)
        db.SubmitChanges()
        Return p
    End Function

    <Fact>
    Public Sub InitDbSetztInitialCatalogNurWennAngegeben()
        ' The catalog argument is given to mit and left out for ohne.
        Dim mit As New uc_Detail.uc_detail, ohne As New uc_Detail.uc_detail
        mit.InitDb("server1", True, "user1", "pwd1", "katalog1")
        ohne.InitDb("server1", False, "user1", "pwd1")
        Dim builderMit As New Data.SqlClient.SqlConnectionStringBuilder(mit.db.Connection.ConnectionString)
        Assert.Equal("server1", builderMit.DataSource)
        Assert.Equal("user1", builderMit.UserID)
        Assert.Equal("katalog1", builderMit.InitialCatalog)
        ' Without a catalog argument, the key must be absent from the string altogether, not
        ' merely empty.
        Assert.DoesNotContain("Initial Catalog", ohne.db.Connection.ConnectionString)
    End Sub

    <Fact>
    Public Sub IdNullLeertUndSperrtEineAndereIdFuelltDasFormular()
        Dim p = StoredParameter("Anzeige")
        Dim detail = NewDetail()
        ' Setting id fills the form, because FillUnboundControls is the only place that copies
        ' parName into txtName.
        detail.id = p.parid
        Assert.Equal(p.parName, detail.txtName.Text)
        Assert.True(detail.txtName.Enabled)
        ' Zero counts as no record, so the form is emptied and locked.
        detail.id = 0
        Assert.Equal("", detail.txtName.Text)
        Assert.False(detail.txtName.Enabled)
    End Sub

    <Fact>
    Public Sub DeleteEinesNeuenSatzesBrichtNachJaDieErfassungAb()
        Dim detail = NewDetail()
        detail.Record = New tblParameter With {.parBereich = "TEST", .parName = "Neu"}
        ' The row is only queued for insert and never submitted. This leaves the control with an
        ' unsaved new record.
        detail.db.GetTable(Of tblParameter).InsertOnSubmit(detail.Record)
        Assert.True(detail.IsDirty)
        Dim ok As Boolean
        ' The single Yes answers the one prompt, whose text comes back in texts.
        Dim texts = Dialogs.Answer(Sub() ok = detail.Delete(), Dialogs.Click(DialogResult.Yes))
        Assert.Equal({"Erfassung abbrechen?"}, texts)
        Assert.True(ok)
        Assert.False(detail.IsDirty)
        ' After the abort, the control is locked the same way as with id = 0.
        Assert.False(detail.txtName.Enabled)
    End Sub

    <Fact>
    Public Sub DeleteEinesGespeichertenSatzesFragtUndMeldetEinenFehlschlag()
        Dim p = StoredParameter("Loeschen")
        Dim detail = NewDetail()
        detail.id = p.parid
        Dim ok As Boolean
        ' Declined: nothing is deleted.
        Assert.Equal({"Wirklich löschen?"}, Dialogs.Answer(Sub() ok = detail.Delete(), Dialogs.Click(DialogResult.No)))
        Assert.False(ok)
        ' A row that another row still refers to: the delete fails with the message.
        Dim other As New ucEventManagement.EventManagementContextDataContext(Server.ConnectionString)
        ' A second context saves a person that refers to a new salutation. SubmitChanges gives the
        ' salutation its anrid.
        Dim anrede As New ucEventManagement.tblanreden With {.anranrede = "Herr"}
        other.tblpersonen.InsertOnSubmit(New ucEventManagement.tblpersonen With {.perName1 = "Verwendet", .perinsertdate = Now, .tblanreden = anrede,
                                                                                 .tbllaender = New ucEventManagement.tbllaender With {.lndname = "Deutschland"}})
        other.SubmitChanges()
        ' The salutation is loaded through the detail's own db. DeleteOnSubmit only accepts
        ' entities that context tracks.
        detail.Record = detail.db.GetTable(Of ucEventManagement.tblanreden).Single(Function(a) a.anrid = anrede.anrid)
        detail.SetID(anrede.anrid)
        ' Yes confirms the delete, and OK closes the error box that follows. Its text is texts(1).
        Dim texts = Dialogs.Answer(Sub() ok = detail.Delete(), Dialogs.Click(DialogResult.Yes), Dialogs.Click(DialogResult.OK))
        Assert.False(ok)
        Assert.StartsWith("Es tut uns leid", texts(1))
        ' The failed delete is not left pending for the next save.
        detail.db.SubmitChanges()
        ' A fresh context reads the table itself, so this passes only if no delete reached the
        ' row.
        Assert.True(New DataContext(Server.ConnectionString).GetTable(Of ucEventManagement.tblanreden).Any(Function(a) a.anrid = anrede.anrid))
    End Sub

    <Fact>
    Public Sub IsDirtySiehtAenderungenUndUndoVerwirftSieNachDerFrage()
        Dim p = StoredParameter("Aendern")
        Dim detail = NewDetail()
        detail.id = p.parid
        ' A row just loaded has no changes yet.
        Assert.False(detail.IsDirty)
        ' The late-bound change goes to the entity db tracks, so IsDirty sees it.
        detail.Record.parStringValue1 = "geändert"
        Assert.True(detail.IsDirty)
        ' Answering No keeps the change pending.
        Assert.Equal({"Wollen Sie wirklich alle Änderungen verwerfen?"}, Dialogs.Answer(Sub() detail.Undo(), Dialogs.Click(DialogResult.No)))
        Assert.True(detail.IsDirty)
        Dialogs.Answer(Sub() detail.Undo(), Dialogs.Click(DialogResult.Yes))
        Assert.False(detail.IsDirty)
        ' The control reads from the database again after Undo.
        detail.id = p.parid
        Assert.Equal(p.parName, detail.txtName.Text)
    End Sub

End Class

Public Class ZalranexToolsTests

    <Fact>
    Public Sub CheckTextboxMarkiertLeereFelderUndResetControlErrorsSetztSieZurueck()
        ' leer stays empty and voll holds text.
        Dim leer As New TextBox, voll As New TextBox With {.Text = "x"}
        Assert.False(zalranexTools.CheckTextbox(leer))
        Assert.True(zalranexTools.CheckTextbox(voll))
        Assert.Equal(Drawing.Color.Orange, leer.BackColor)
        ' A count of 1 shows that only the empty box was collected and the filled one added
        ' nothing.
        Assert.Equal(1, main.ErrorControlsCollection.Count)
        zalranexTools.ResetControlErrors()
        Assert.Equal(Drawing.Color.FromKnownColor(Drawing.KnownColor.Window), leer.BackColor)
        ' The reset sets the collection itself back to Nothing rather than emptying it.
        Assert.Null(main.ErrorControlsCollection)
    End Sub

    <Fact>
    Public Sub UpdateTrotzKonfliktBehaeltBeiJaDieEigenenWerteUndLaedtBeiNeinNeu()
        ' Each answer runs the whole scenario on a fresh row of its own.
        For Each antwort In {DialogResult.Yes, DialogResult.No}
            Dim p = UcDetailTests.StoredParameter("Konflikt")
            Dim mine As New DataContext(UcDetailTests.Server.ConnectionString)
            Dim theirs As New DataContext(UcDetailTests.Server.ConnectionString)
            Dim myRow = mine.GetTable(Of tblParameter).Single(Function(x) x.parid = p.parid)
            ' Two separate contexts load the same row, as two users would.
            Dim theirRow = theirs.GetTable(Of tblParameter).Single(Function(x) x.parid = p.parid)
            theirRow.parStringValue1 = "Kollege"
            ' The other context commits first, so the original value that mine holds is now stale.
            theirs.SubmitChanges()
            myRow.parStringValue1 = "ich"
            ' ContinueOnConflict records the conflict in mine.ChangeConflicts before throwing, and
            ' it is still there when UpdateTrotzKonflikt is called.
            Assert.Throws(Of ChangeConflictException)(Sub() mine.SubmitChanges(ConflictMode.ContinueOnConflict))
            ' The binding source holds only the conflicting row.
            Dim bind As New BindingSource With {.DataSource = New List(Of tblParameter) From {myRow}}
            Dim updated As Object = Nothing
            Dim texts = Dialogs.Answer(Sub() updated = zalranexTools.UpdateTrotzKonflikt(mine, bind), Dialogs.Click(antwort))
            Assert.StartsWith("Jemand anders", texts.Single)
            Dim stored = New DataContext(UcDetailTests.Server.ConnectionString).GetTable(Of tblParameter).Single(Function(x) x.parid = p.parid)
            ' Yes writes "ich" over the colleague's value. No reloads the row, so even the
            ' in-memory myRow shows "Kollege".
            If antwort = DialogResult.Yes Then
                Assert.True(CBool(updated))
                Assert.Equal("ich", stored.parStringValue1)
            Else
                Assert.False(CBool(updated))
                Assert.Equal("Kollege", myRow.parStringValue1)
                Assert.Equal("Kollege", stored.parStringValue1)
            End If
        Next
    End Sub

End Class

Public Class MainTests

    <Fact>
    Public Sub SetToolStripButtonsSchaltetDieButtonsJeZustand()
        Dim ts As New ToolStrip
        For Each name In {"Save", "Delete", "Print", "Add", "Undo", "Karte"}
            ts.Items.Add(New ToolStripButton(name) With {.Name = "ToolStripButton_" & name})
        Next
        ' Returns the enabled buttons' texts in order, joined with commas. For example,
        ' "Save,Delete" after NewRecord.
        Dim enabled = Function() String.Join(",", ts.Items.Cast(Of ToolStripItem).Where(Function(i) i.Enabled).Select(Function(i) i.Text))
        ' Each state enables a different subset, from all six buttons for Normal down to only
        ' Karte for Locked.
        main.SetToolStripButtons(ts, ButtonState.Normal)
        Assert.Equal("Save,Delete,Print,Add,Undo,Karte", enabled())
        main.SetToolStripButtons(ts, ButtonState.NewRecord)
        Assert.Equal("Save,Delete", enabled())
        main.SetToolStripButtons(ts, ButtonState.Locked_NewPossible)
        Assert.Equal("Add", enabled())
        main.SetToolStripButtons(ts, ButtonState.Locked)
        Assert.Equal("Karte", enabled())
    End Sub

End Class
