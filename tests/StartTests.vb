Imports ucEventManagement.quatanexDataSetTableAdapters

Public Class StartTests

    <Fact>
    Public Sub DasHauptfensterZeigtEineGespeicherteVeranstaltung()
        ' This is called first, before the adapter and the form below are created.
        EventManagementTests.PointAtStandIn()
        ' The random eight-character suffix keeps the text unique, so the Contains check finds
        ' this run's row and not a row left from an earlier run.
        Dim text = "Sommerfest " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim adapter As New tblEventsTableAdapter
        adapter.Insert(text, New Date(2027, 7, 1), "Köln", "test", Nothing)
        Using f As New start.fStart
            f.Show()
            Dim grid = Dialogs.AllControls(f).OfType(Of DataGridView).Single
            ' Each row's evtText cell is read as a string. The saved text must be among them once
            ' Show has loaded the form.
            Assert.Contains(text, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("evtText").Value)))
        End Using
    End Sub

End Class
