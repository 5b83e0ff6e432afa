' Drives clsOffice's document list, mail-merge letters, letter templates and mail sending from
' start to finish against a database. It steers the WinForms dialogs clsOffice opens through
' Dialogs.Answer and checks the Word instances those calls start. Each test instance gets its own
' temp folder and random foreign key, so rows and files can be found again by that key, and
' Dispose deletes the folder. The constructor must run before any test body, because it copies the
' configured connection string into clsOffice and tools. Form-based tests go through
' ShowDocuments, which uses OnForm to run the test's steps after the form's own handler and
' rethrows any failure caught on the UI thread.
Imports System.IO
Imports System.Runtime.ExceptionServices
Imports galroTix
Imports selvolio.net
Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' The documents and letters of galroTix (clsOffice, fDokumente) through the SQL Server stand-in,
''' with the Word, Excel and Outlook stand-ins as the hosts.
''' </summary>
Public Class GalroTixTests
    Implements IDisposable

    ''' <summary>
    ''' A single shared generator is used so that test instances created in quick succession still
    ''' draw different keys; per-instance Random objects seeded from the clock could repeat.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random
    ''' <summary>A folder and an event key of this test alone.</summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath, "galroTix_" & Guid.NewGuid.ToString("N"))).FullName
    ''' <summary>
    ''' Next's upper bound is exclusive, so Key is at most Integer.MaxValue - 1. The tests that also
    ''' use Key + 1 as another event's key therefore cannot overflow.
    ''' </summary>
    Private ReadOnly Key As Integer = Rnd.Next(1000000, Integer.MaxValue)
    ''' <summary>
    ''' Only OnForm sets this, from inside the form's message loop. ShowDocuments rethrows it after
    ''' the modal call returns, keeping the original stack trace.
    ''' </summary>
    Private failure As ExceptionDispatchInfo
    ''' <summary>
    ''' Holds the last form passed to OnForm's handler, so ShowDocuments can dispose it after the
    ''' dialog ends.
    ''' </summary>
    Private shown As Form

    ''' <summary>
    ''' Under Mono the settings do not read App.config's connection strings, so the program's own
    ''' setters point galroTix and selvolio.net at the stand-in, as a caller does.
    ''' </summary>
    Public Sub New()
        ' If the configuration has no entry under this name, the indexer yields Nothing and
        ' reading ConnectionString throws, so every test would fail here.
        Dim server = Configuration.ConfigurationManager.ConnectionStrings("galroTix.My.MySettings.quatanexConnectionString").ConnectionString
        ' The event test later reads connectionString from a fresh clsOffice and expects this
        ' value, so this setter is relied on to reach beyond this one instance.
        Dim office As New clsOffice
        office.connectionString = server
        Dim selvolioTools As New tools
        selvolioTools.ConnectionString = server
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes recursively, removing every letter, template and dummy file the test wrote under
        ' its folder.
        Directory.Delete(Folder, True)
    End Sub

#Region "Helpers"
    ''' <summary>
    ''' Updates the SYSTEM parameter or inserts it if it doesn't exist. Both text fields are always
    ''' overwritten, so SetParameter("DOKUMENTENPFAD", Folder) also sets parStringValue2 to Nothing.
    ''' </summary>
    Private Shared Sub SetParameter(ByVal name As String, ByVal text1 As String, Optional ByVal text2 As String = Nothing)
        Dim p = If(tools.ReadParameter("SYSTEM", name), New tblParameter With {.parBereich = "SYSTEM", .parName = name})
        p.parStringValue1 = text1
        p.parStringValue2 = text2
        tools.WriteParameter(p)
    End Sub

    Private Shared Function StoredParameter(ByVal name As String) As tblParameter
        ' A fresh data context is used so the value comes from the database rather than a cached
        ' entity. Single throws unless exactly one matching row exists.
        Return New parameterDataContext().tblParameter.Single(Function(p) p.parBereich = "SYSTEM" AndAlso p.parName = name)
    End Function

    Private Shared Function AddText(ByVal typ As clsOffice.DocType, ByVal fremdId As Integer, ByVal titel As String, Optional ByVal name As String = Nothing) As tblTexte
        Dim db As New OfficeDokumenteDataContext
        ' The user "test" differs from the "tester" that NewOffice gives clsOffice, so rows seeded
        ' here can be told apart from rows the program writes itself.
        Dim t As New tblTexte With {.txtTyp = typ, .txt_FremdID = fremdId, .txtTitel = titel, .txtName = name, .txtUser = "test"}
        ' The row is submitted at once, so the form opened afterwards already finds it.
        db.tblTexte.InsertOnSubmit(t)
        db.SubmitChanges()
        Return t
    End Function

    Private Shared Function StoredTexte(ByVal fremdId As Integer) As List(Of tblTexte)
        ' Ordering by txtid returns the rows in insertion order.
        Return (From t In New OfficeDokumenteDataContext().tblTexte Where t.txt_FremdID = fremdId Order By t.txtid).ToList
    End Function

    ''' <summary>
    ''' With the default text the file exists but is empty, which is enough for the tests that only
    ''' check whether a file survives a delete.
    ''' </summary>
    Private Function NewFile(ByVal name As String, Optional ByVal text As String = "") As String
        Dim file = Path.Combine(Folder, name)
        IO.File.WriteAllText(file, text)
        Return file
    End Function

    Private Function NewOffice(ByVal type As clsOffice.DocType) As clsOffice
        ' The tests expect "Sommerfest " & Key both as the title stored for a closed letter and as
        ' the event text in the merge data.
        Return New clsOffice With {.DocumentType = type, .ForeignKey = Key, .UserName = "tester", .Titel = "Sommerfest " & Key}
    End Function

    ''' <summary>
    ''' Runs steps on the shown form once its dialog handler has returned, so that the message
    ''' boxes the steps open go to the next handlers; then closes the form.
    ''' </summary>
    Private Function OnForm(ByVal steps As Action(Of Form)) As Action(Of Form)
        Return Sub(f)
                   shown = f
                   ' BeginInvoke posts the steps to the form's message loop, so they run only
                   ' after this handler has returned. Message boxes the steps open are then picked
                   ' up by the next answer handlers rather than this one.
                   f.BeginInvoke(New MethodInvoker(
                       Sub()
                           Try
                               steps(f)
                           Catch ex As Exception
                               ' Exceptions are captured here instead of escaping, because
                               ' throwing inside the message loop would not reach the test thread
                               ' as a test failure.
                               failure = ExceptionDispatchInfo.Capture(ex)
                           Finally
                               ' Closing in Finally ends the modal dialog even when a step failed;
                               ' otherwise Dialogs.Answer would not return.
                               f.Close()
                           End Try
                       End Sub))
               End Sub
    End Function

    ''' <summary>ShowDocuments as a user sees it: steps on the form, answers to its message boxes.</summary>
    Private Function ShowDocuments(ByVal office As clsOffice, ByVal steps As Action(Of Form), ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        ' The first handler serves the documents form; the later handlers answer its message boxes
        ' in the order they appear. As the asserts read it, the returned list starts with the
        ' form's own text, followed by the text of each box.
        Dim texts = Dialogs.Answer(Sub() office.ShowDocuments(office.DocumentType), {OnForm(steps)}.Concat(answers).ToArray)
        ' Closing a form shown with ShowDialog only hides it, so it is disposed here explicitly.
        shown.Dispose()
        ' The failure is rethrown only after disposal, so a failing test doesn't leave the form
        ' behind.
        If failure IsNot Nothing Then failure.Throw()
        Return texts
    End Function

    Private Shared Function Grid(ByVal f As Form) As DataGridView
        ' Single throws if the form holds no grid or more than one.
        Return Dialogs.AllControls(f).OfType(Of DataGridView).Single
    End Function

    Private Shared Function Titles(ByVal f As Form) As List(Of String)
        ' Titles are returned in display order; CStr turns an empty cell into an empty string.
        Return Grid(f).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("dgvtxtTitel").Value)).ToList
    End Function

    Private Shared Sub SelectRow(ByVal f As Form, ByVal titel As String)
        Dim g = Grid(f)
        ' Setting CurrentCell also moves the current row, which is the row the delete button and
        ' the link handler act on. Single requires the title to be unique in the grid, which is
        ' why each test gives its rows distinct titles.
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("dgvtxtTitel").Value) = titel).Cells("dgvtxtTitel")
    End Sub

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        ' BindingNavigator derives from ToolStrip, so its add, delete and save items are found
        ' here along with the plain toolbar buttons. PerformClick raises the same Click event a
        ' user's click would.
        Dialogs.AllControls(f).OfType(Of ToolStrip).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Single(Function(i) i.Name = name).PerformClick()
    End Sub

    ''' <summary>A click on the link of the row with this title.</summary>
    Private Shared Sub ClickLink(ByVal f As Form, ByVal titel As String)
        SelectRow(f, titel)
        Dim g = Grid(f)
        ' The event arguments point at the link column dgvtxtName of the selected row.
        Dim e As New DataGridViewCellEventArgs(g.Columns("dgvtxtName").Index, g.CurrentCell.RowIndex)
        ' The current cell is moved onto the link cell first, so a handler that reads CurrentCell
        ' sees the same cell as the event arguments.
        g.CurrentCell = g.CurrentRow.Cells(e.ColumnIndex)
        Try
            ' DataGridView has no public way to raise CellContentClick, so the protected
            ' OnCellContentClick is invoked through reflection.
            GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {e})
        Catch ex As Reflection.TargetInvocationException
            ' Reflection wraps the handler's exception; rethrowing the inner one lets the test see
            ' the original error and stack.
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>Picks this file in the file dialog, as typed into its file name box.</summary>
    Private Shared Function ChooseFile(ByVal file As String) As Action(Of Form)
        Return Sub(f)
                   ' The exact type check leaves out ComboBox subclasses, and the DropDown style
                   ' excludes list-only boxes. Together they single out the editable file name box
                   ' of the dialog.
                   Dialogs.AllControls(f).OfType(Of ComboBox).Single(Function(c) c.GetType Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Private Shared Function WordStartedBy(ByVal action As Action) As Word.Application
        ' Takes a snapshot of the running instances before the action, so the instance the action
        ' starts can be isolated afterwards.
        Dim before = Word.Application.Instances.ToList
        action()
        ' Single throws unless the action started exactly one new Word instance.
        Return Word.Application.Instances.Except(before).Single
    End Function

    ''' <summary>CreateWordMailDocument with the file dialog cancelled: a blank letter.</summary>
    Private Shared Function BlankLetter(ByVal office As clsOffice) As Word.Application
        ' Only the file dialog is answered, so a blank letter must not raise any further message
        ' box.
        Return WordStartedBy(Sub() Dialogs.Answer(AddressOf office.CreateWordMailDocument, Dialogs.Click(DialogResult.Cancel)))
    End Function

    ''' <summary>The merge data source of a document: its lines, split into cells.</summary>
    Private Shared Function DataSource(ByVal doc As Word.Document) As List(Of String())
        ' The data source is read as a tab-separated text file. Row 0 holds the field names and
        ' each later row holds one record.
        Return IO.File.ReadAllLines(doc.MailMerge.DataSourceName).Select(Function(l) l.Split(ControlChars.Tab)).ToList
    End Function
#End Region

    <Fact>
    Public Sub ShowDocumentsZeigtDieDokumenteDerVeranstaltungUndAufWunschAllerVeranstaltungen()
        ' Three rows are seeded: one of this type and key, one of this type for another key, and
        ' one of another type for this key.
        AddText(clsOffice.DocType.Veranstaltung, Key, "Einladung " & Key)
        AddText(clsOffice.DocType.Veranstaltung, Key + 1, "Anderes Fest " & Key)
        AddText(clsOffice.DocType.Email, Key, "Mail " & Key)
        Dim eigene, alle, zurueck As List(Of String)
        ShowDocuments(NewOffice(clsOffice.DocType.Veranstaltung),
            Sub(f)
                eigene = Titles(f)
                ' The first click widens the list to all keys of the same type; the second click
                ' returns to the own key.
                Click(f, "ToolStripButtonShowAll")
                alle = Titles(f)
                Click(f, "ToolStripButtonShowAll")
                zurueck = Titles(f)
            End Sub)
        ' An exact match shows that only the row with this type and key appears at first. Because
        ' Key is random, no other test's row can share it.
        Assert.Equal({"Einladung " & Key}, eigene)
        Assert.Contains("Anderes Fest " & Key, alle)
        Assert.Contains("Einladung " & Key, alle)
        ' Even the widened list keeps the document type filter.
        Assert.DoesNotContain("Mail " & Key, alle)
        Assert.Equal(eigene, zurueck)
    End Sub

    <Fact>
    Public Sub EinKlickAufDenLinkOeffnetDasDokumentMitFrischerDatenquelleAusSql()
        Dim brief = NewFile("Brief.docx", "Liebe Gäste")
        AddText(clsOffice.DocType.Veranstaltung, Key, "Brief " & Key, brief)
        Dim office = NewOffice(clsOffice.DocType.Veranstaltung)
        ' The query returns the title of the newest tblTexte row, which is the one just added.
        ' This lets the test check that the data source is built from this query when the link is
        ' clicked.
        office.SQL = "SELECT txtTitel FROM tblTexte WHERE txtid = (SELECT MAX(txtid) FROM tblTexte)"
        Dim app = WordStartedBy(Sub() ShowDocuments(office, Sub(f) ClickLink(f, "Brief " & Key)))
        Dim doc = app.Documents(1)
        Assert.Equal(brief, doc.FullName)
        Assert.Equal("Liebe Gäste", doc.Text)
        Assert.Equal(Word.WdMailMergeMainDocType.wdFormLetters, doc.MailMerge.MainDocumentType)
        ' Only the first cell of each row is compared: the header txtTitel and then the title
        ' value.
        Assert.Equal({"txtTitel", "Brief " & Key}, DataSource(doc).Select(Function(r) r(0)))
        Assert.True(app.Visible)
    End Sub

    <Fact>
    Public Sub EinLinkAufEineVerschwundeneDateiBietetDasLoeschenDesEintragsAn()
        ' Neither file is ever created, so both links point to missing files.
        AddText(clsOffice.DocType.Veranstaltung, Key, "Weg " & Key, Path.Combine(Folder, "weg.docx"))
        AddText(clsOffice.DocType.Veranstaltung, Key, "Auch weg " & Key, Path.Combine(Folder, "auchweg.docx"))
        Dim nachher As List(Of String)
        Dim texts = ShowDocuments(NewOffice(clsOffice.DocType.Veranstaltung),
            Sub(f)
                ClickLink(f, "Weg " & Key)
                ClickLink(f, "Auch weg " & Key)
                nachher = Titles(f)
            End Sub, Dialogs.Click(DialogResult.Yes), Dialogs.Click(DialogResult.No))
        ' Skip(1) drops the form's own text, leaving the two prompts.
        Assert.Equal({"Datei existiert nicht mehr. Datensatz löschen?", "Datei existiert nicht mehr. Datensatz löschen?"}, texts.Skip(1))
        ' The row answered Yes disappears from the grid and the table; the row answered No stays
        ' in both.
        Assert.Equal({"Auch weg " & Key}, nachher)
        Assert.Equal({"Auch weg " & Key}, StoredTexte(Key).Select(Function(t) t.txtTitel))
    End Sub

    <Fact>
    Public Sub LoeschenFragtJaEintragUndDateiNeinNurEintragAbbrechenNichts()
        Dim ja = NewFile("ja.docx"), nein = NewFile("nein.docx"), abbrechen = NewFile("abbrechen.docx")
        AddText(clsOffice.DocType.Veranstaltung, Key, "Ja", ja)
        AddText(clsOffice.DocType.Veranstaltung, Key, "Nein", nein)
        AddText(clsOffice.DocType.Veranstaltung, Key, "Abbrechen", abbrechen)
        AddText(clsOffice.DocType.Veranstaltung, Key, "Ohne Datei", Path.Combine(Folder, "weg.docx"))
        Dim texts = ShowDocuments(NewOffice(clsOffice.DocType.Veranstaltung),
            Sub(f)
                ' The row with the missing file is handled first. It gets the missing-file prompt;
                ' the other three each get the prompt about deleting both the entry and the file.
                For Each titel In {"Ohne Datei", "Ja", "Nein", "Abbrechen"}
                    SelectRow(f, titel)
                    Click(f, "BindingNavigatorDeleteItem")
                Next
            End Sub, Dialogs.Click(DialogResult.Yes), Dialogs.Click(DialogResult.Yes), Dialogs.Click(DialogResult.No), Dialogs.Click(DialogResult.Cancel))
        ' Five texts are expected: the form itself plus one prompt for each of the four deletions.
        Assert.Equal(5, texts.Count)
        Assert.Equal("Datei existiert nicht mehr. Datensatz löschen?", texts(1))
        ' Only the beginning of each prompt is compared.
        Assert.All(texts.Skip(2), Sub(t) Assert.StartsWith("Soll sowohl der Eintrag als auch die Datei gelöscht werden?", t))
        ' Outcome per answer: Yes on the missing file removes the row; Yes removes row and file;
        ' No removes only the row; Cancel leaves both. Only "Abbrechen" remains stored.
        Assert.Equal({"Abbrechen"}, StoredTexte(Key).Select(Function(t) t.txtTitel))
        Assert.False(IO.File.Exists(ja))
        Assert.True(IO.File.Exists(nein))
        Assert.True(IO.File.Exists(abbrechen))
    End Sub

    <Fact>
    Public Sub TextbausteineWerdenAngelegtGeschriebenGespeichertUndNachFrageGeloescht()
        Dim titel = "Baustein " & Key
        Dim office = NewOffice(clsOffice.DocType.TextbausteinArztbrief)
        ' A text block belongs to no event, so ForeignKey is 0.
        office.ForeignKey = 0
        ShowDocuments(office,
            Sub(f)
                Click(f, "BindingNavigatorAddNewItem")
                Dim g = Grid(f)
                ' The new row is appended last, so its title cell is reached through the final
                ' grid row.
                g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells("dgvtxtTitel")
                g.CurrentCell.Value = titel
                Dim editor = Dialogs.AllControls(f).OfType(Of RichTextBox).Single
                editor.Focus()
                editor.Text = "Zweimal täglich eincremen"
                Click(f, "TblTexteBindingNavigatorSaveItem")
            End Sub)
        Dim stored = New OfficeDokumenteDataContext().tblTexte.Single(Function(t) t.txtTitel = titel)
        Assert.Equal(CInt(clsOffice.DocType.TextbausteinArztbrief), stored.txtTyp)
        Assert.Equal("tester", stored.txtUser)
        ' txtText holds RTF, so it is loaded back into a RichTextBox to compare the plain text.
        Assert.Contains("Zweimal täglich eincremen", New RichTextBox With {.Rtf = stored.txtText}.Text)

        Dim texts = ShowDocuments(office,
            Sub(f)
                SelectRow(f, titel)
                Click(f, "BindingNavigatorDeleteItem")
            End Sub, Dialogs.Click(DialogResult.Yes))
        ' Deleting a text block raises a single confirmation and no question about a file.
        Assert.Equal({"ftexte", "Wirklich löschen?"}, texts)
        Assert.False(New OfficeDokumenteDataContext().tblTexte.Any(Function(t) t.txtTitel = titel))
    End Sub

    <Fact>
    Public Sub CreateWordMailDocumentOeffnetDieGewaehlteVorlageOderEinLeeresDokumentAufDenZeilenAusSql()
        SetParameter("DOKUMENTENPFAD", Folder)
        ' The template is placed in the Vorlagen folder below the documents path set just above.
        Dim vorlage = Path.Combine(Directory.CreateDirectory(Path.Combine(Folder, "Vorlagen")).FullName, "Einladung.dotx")
        IO.File.WriteAllText(vorlage, "Einladung zum «evtText»")
        Dim termin = #5/17/2024 2:30:00 PM#
        Using conn As New Data.SqlClient.SqlConnection(New clsOffice().connectionString)
            conn.Open()
            ' evtOrt is NULL, so the place column must come out empty in the data source.
            Dim cmd As New Data.SqlClient.SqlCommand("INSERT INTO tblEvents (evtText, evtDate, evtOrt) VALUES (@text, @date, NULL)", conn)
            cmd.Parameters.AddWithValue("@text", "Sommerfest " & Key)
            cmd.Parameters.AddWithValue("@date", termin)
            cmd.ExecuteNonQuery()
        End Using
        Dim office = NewOffice(clsOffice.DocType.Veranstaltung)
        ' The event has no participants, so evpZugesagtAm is an empty date column.
        office.SQL = "SELECT e.evtText, p.evpZugesagtAm, e.evtDate, e.evtOrt FROM tblEvents e LEFT JOIN tblEventsPersons p ON p.evp_evtid = e.evtid WHERE e.evtid = (SELECT MAX(evtid) FROM tblEvents)"

        ' The template is chosen through the file dialog, and the Word instance it opens is
        ' returned for checking.
        Dim app = WordStartedBy(Sub() Dialogs.Answer(AddressOf office.CreateWordMailDocument, ChooseFile(vorlage)))
        Dim doc = app.Documents(1)
        Assert.Equal("Einladung zum «evtText»", doc.Text)
        Assert.Equal(Word.WdMailMergeMainDocType.wdFormLetters, doc.MailMerge.MainDocumentType)
        Assert.Equal("Tabelle1", doc.MailMerge.Connection)
        Assert.True(app.Visible)
        Dim rows = DataSource(doc)
        ' Each date column expands into four fields: the raw value, _Formatiert, _Kurz and
        ' _Nur_Uhrzeit. Non-date columns stay single.
        Assert.Equal({"evtText", "evpZugesagtAm", "evpZugesagtAm_Formatiert", "evpZugesagtAm_Kurz", "evpZugesagtAm_Nur_Uhrzeit", "evtDate", "evtDate_Formatiert", "evtDate_Kurz", "evtDate_Nur_Uhrzeit", "evtOrt"}, rows(0))
        ' The raw date is written with ToString, the _Formatiert field as a long date, _Kurz as a
        ' short date and _Nur_Uhrzeit as a short time. An empty date gives empty text in all four
        ' fields, and NULL gives empty text too.
        Assert.Equal({"Sommerfest " & Key, "", "", "", "", termin.ToString, termin.ToLongDateString, termin.ToShortDateString, termin.ToShortTimeString, ""}, rows(1))

        Dim leer = BlankLetter(NewOffice(clsOffice.DocType.Veranstaltung)).Documents(1)
        ' Without a template, the blank letter still becomes a form-letter main document.
        Assert.StartsWith("Dokument", leer.FullName)
        Assert.Equal("", leer.Text)
        Assert.Equal(Word.WdMailMergeMainDocType.wdFormLetters, leer.MailMerge.MainDocumentType)
    End Sub

    <Fact>
    Public Sub DasGeschlosseneSerienbriefdokumentWirdEinmalInTblTexteVermerkt()
        SetParameter("DOKUMENTENPFAD", Folder)
        Dim brief = Path.Combine(Folder, "Serienbrief.docx")
        Dim closed = 0
        ' Both rounds save to the same path and then quit Word.
        For i = 1 To 2
            Dim office = NewOffice(clsOffice.DocType.Veranstaltung)
            office.DocumentInsertState = clsOffice.DocInsertState.AllowInsert
            AddHandler office.DocumentClosed, Sub() closed += 1
            Dim app = BlankLetter(office)
            app.Documents(1).SaveAs2(brief)
            app.Quit()
        Next
        ' DocumentClosed fires once per round.
        Assert.Equal(2, closed)
        ' Single shows that the second close of the same path does not add a duplicate row.
        Dim stored = StoredTexte(Key).Single
        Assert.Equal(brief, stored.txtName)
        Assert.Equal("tester", stored.txtUser)
        Assert.Equal(CInt(clsOffice.DocType.Veranstaltung), stored.txtTyp)
        ' The stored title is the clsOffice title and the user is the clsOffice user, not the
        ' "test" user that AddText writes.
        Assert.Equal("Sommerfest " & Key, stored.txtTitel)
    End Sub

    <Fact>
    Public Sub UngespeicherteDokumenteUndNoInsertWerdenNichtVermerkt()
        SetParameter("DOKUMENTENPFAD", Folder)
        Dim ungespeichert = NewOffice(clsOffice.DocType.Veranstaltung)
        ungespeichert.DocumentInsertState = clsOffice.DocInsertState.AllowInsert
        ' This document is never saved, so it has no path and nothing is recorded even though
        ' inserts are allowed.
        BlankLetter(ungespeichert).Quit()
        Dim ohneInsert = NewOffice(clsOffice.DocType.Veranstaltung)
        ohneInsert.DocumentInsertState = clsOffice.DocInsertState.NoInsert
        Dim app = BlankLetter(ohneInsert)
        ' This document is saved, but NoInsert suppresses the record.
        app.Documents(1).SaveAs2(Path.Combine(Folder, "ohne.docx"))
        app.Quit()
        Assert.Empty(StoredTexte(Key))
    End Sub

    <Fact>
    Public Sub EinNeuerSerienbriefVermerktDenVorigenMitSeinemPfad()
        SetParameter("DOKUMENTENPFAD", Folder)
        Dim office = NewOffice(clsOffice.DocType.Veranstaltung)
        office.DocumentInsertState = clsOffice.DocInsertState.AllowInsert
        Dim brief = Path.Combine(Folder, "Erster.docx")
        BlankLetter(office).Documents(1).SaveAs2(brief)
        ' The same clsOffice starts a second letter while the first one, already saved, is still
        ' open.
        Dialogs.Answer(AddressOf office.CreateWordMailDocument, Dialogs.Click(DialogResult.Cancel))
        ' Starting the second letter records the first one under its saved path.
        Assert.Equal({brief}, StoredTexte(Key).Select(Function(t) t.txtName))
    End Sub

    <Fact>
    Public Sub ArztbriefVorlageWirdAngelegtDannGeoeffnetUndEinUngueltigerPfadGemeldet()
        SetParameter("DOKUMENTENPFAD", Folder)
        ' Text 1 is empty, so the button must create the template; Text 2 must survive that.
        SetParameter("ARZTBRIEFVORLAGENPFAD", Nothing, "KV bleibt")
        Dim office = NewOffice(clsOffice.DocType.TextbausteinArztbrief)
        WordStartedBy(Sub() ShowDocuments(office, Sub(f) Click(f, "ToolStripButtonArztBriefVorlage")))
        Dim vorlage = StoredParameter("ARZTBRIEFVORLAGENPFAD")
        ' The expected path is built with a literal backslash, matching how the code under test
        ' joins the documents path with Vorlagen.
        Assert.Equal(Folder & "\Vorlagen\Arztbrief.dotx", vorlage.parStringValue1)
        Assert.Equal("KV bleibt", vorlage.parStringValue2)
        Assert.True(IO.File.Exists(Path.Combine(Folder, "Vorlagen", "Arztbrief.dotx")))

        ' Once the path is stored, editing opens that same file, visibly.
        Dim app = WordStartedBy(Sub() office.EditArztBriefVorlage(office.connectionString))
        Assert.Equal(vorlage.parStringValue1, app.Documents(1).FullName)
        Assert.True(app.Visible)

        ' The documents path now names a folder that doesn't exist.
        SetParameter("DOKUMENTENPFAD", Path.Combine(Folder, "fehlt"))
        Dim texts = Dialogs.Answer(Sub() office.EditArztBriefVorlage(office.connectionString), Dialogs.Click(DialogResult.OK))
        ' The single message is compared word for word, double space included.
        Assert.Equal({"Der Pfad in Optionen - Parameter : SYSTEM - DOKUMENTENPFAD (Text 1)  ist ungültig. Botte überprüfen!"}, texts)
    End Sub

    <Fact>
    Public Sub VersicherungsVorlageWirdAlsKvAngelegtUndBeruehrtNurText2()
        ' The documents path ends with a backslash, yet the expected result has only one backslash
        ' before Vorlagen, so a trailing separator must not be doubled.
        SetParameter("DOKUMENTENPFAD", Folder & "\")
        ' Text 2 names a file that doesn't exist, so a new KV.dotx is created in the Vorlagen
        ' folder, its path goes into Text 2, and Text 1 is untouched.
        SetParameter("ARZTBRIEFVORLAGENPFAD", "Arztbrief bleibt", Path.Combine(Folder, "fehlt.dotx"))
        Dim office As New clsOffice
        WordStartedBy(Sub() office.EditVersicherungsVorlage(office.connectionString))
        Dim vorlage = StoredParameter("ARZTBRIEFVORLAGENPFAD")
        Assert.Equal("Arztbrief bleibt", vorlage.parStringValue1)
        Assert.Equal(Folder & "\Vorlagen\KV.dotx", vorlage.parStringValue2)
        Assert.True(IO.File.Exists(Path.Combine(Folder, "Vorlagen", "KV.dotx")))
    End Sub

    <Fact>
    Public Sub CreateArztBriefOeffnetDieGespeicherteVorlageAufDenPatientendaten()
        Dim vorlage = NewFile("Arztbrief.dotx", "Sehr geehrte Kollegen")
        SetParameter("ARZTBRIEFVORLAGENPFAD", vorlage)
        Dim geboren = #3/14/1950#
        ' The data source is built from anonymous objects, one record for each list element.
        Dim patient = {New With {.Name = "Muster", .Geburtsdatum = geboren, .Zimmer = 12}, New With {.Name = "Beispiel", .Geburtsdatum = #7/1/1960#, .Zimmer = 14}}.ToList
        Dim office As New clsOffice
        Dim app = WordStartedBy(Sub() office.CreateArztBrief("tester", office.connectionString, patient, Folder))
        Dim doc = app.Documents(1)
        Assert.Equal("Sehr geehrte Kollegen", doc.Text)
        Assert.Equal(Word.WdMailMergeMainDocType.wdFormLetters, doc.MailMerge.MainDocumentType)
        ' The folder argument becomes Word's default documents path.
        Assert.Equal(Folder, app.Options.DefaultFilePath(Word.WdDefaultFilePath.wdDocumentsPath))
        Dim rows = DataSource(doc)
        ' Three rows are expected: a header plus one row per patient.
        Assert.Equal(3, rows.Count)
        Dim felder = rows(0).Zip(rows(1), Function(n, v) n & "=" & v)
        ' Names are zipped with values and sorted, so the test doesn't depend on column order.
        ' Dates are expected in short date form and numbers as plain text.
        Assert.Equal({"Geburtsdatum=" & geboren.ToShortDateString, "Name=Muster", "Zimmer=12"}, felder.OrderBy(Function(x) x))
        felder = rows(0).Zip(rows(2), Function(n, v) n & "=" & v)
        Assert.Equal({"Geburtsdatum=" & #7/1/1960#.ToShortDateString, "Name=Beispiel", "Zimmer=14"}, felder.OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub CreateVersicherungsBriefOeffnetOhneVorlageEinLeeresDokument()
        ' Text 2 points to a missing file, so the insurance letter opens a blank document rather
        ' than failing.
        SetParameter("ARZTBRIEFVORLAGENPFAD", Nothing, Path.Combine(Folder, "fehlt.dotx"))
        Dim patient = {New With {.Name = "Muster"}}.ToList
        Dim office As New clsOffice
        Dim doc = WordStartedBy(Sub() office.CreateVersicherungsBrief("tester", office.connectionString, patient, Nothing)).Documents(1)
        Assert.StartsWith("Dokument", doc.FullName)
        Assert.Equal(Word.WdMailMergeMainDocType.wdFormLetters, doc.MailMerge.MainDocumentType)
        ' The single property Name yields a one-column source: header, then value.
        Assert.Equal({"Name", "Muster"}, DataSource(doc).Select(Function(r) r.Single))
    End Sub

    <Fact>
    Public Sub SendMailZeigtBetreffUndJedeAnlageUnterIhremDateinamen()
        Dim output As New StringWriter
        Dim console = System.Console.Out
        ' The mail is written to the console, so Console.Out is redirected to capture it and
        ' restored in Finally, even when SendMail throws.
        System.Console.SetOut(output)
        Try
            Call New clsOffice().SendMail("Einladung", {"C:\Briefe\Einladung.docx", "Plan.pdf"})
        Finally
            System.Console.SetOut(console)
        End Try
        Dim mail = output.ToString
        Assert.Contains("Betreff: Einladung", mail)
        ' Each attachment is listed by its file name, followed by the full path in brackets.
        Assert.Contains("Anlage: Einladung.docx (C:\Briefe\Einladung.docx)", mail)
        ' A bare file name has no folder, so it appears the same in both places.
        Assert.Contains("Anlage: Plan.pdf (Plan.pdf)", mail)
    End Sub

    <Fact>
    Public Sub ConnectionStringNimmtBenutzerUndKennwortHeraus()
        Dim office As New clsOffice
        Dim saved = office.connectionString
        Try
            ' The setter splits User ID and Password out of the string into userID and userPwd.
            office.connectionString = "Data Source=127.0.0.1,1433;Initial Catalog=quatanex;User ID=pflege;Password=geheim"
            Assert.Equal("pflege", office.userID)
            Assert.Equal("geheim", office.userPwd)
            ' The getter still returns the string unchanged.
            Assert.Equal("Data Source=127.0.0.1,1433;Initial Catalog=quatanex;User ID=pflege;Password=geheim", office.connectionString)
        Finally
            ' The configured string is restored, because other code reads connectionString from
            ' fresh clsOffice instances and would otherwise reach the wrong server.
            office.connectionString = saved
        End Try
    End Sub

End Class
