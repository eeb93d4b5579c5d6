''' <summary>
''' The tests run rows through the generated table adapters for leads, calendar, job sites and misc.
''' Each one writes a change, reads it back into a new dataset and asserts the stored values,
''' including dates carrying milliseconds. Each test calls FreshCopy before creating any adapter.
''' The last test shows that an update whose row has been deleted in the meantime is reported as a
''' concurrency error rather than silently ignored.
''' </summary>
Public Class DataLayerTests

    ''' <summary>Adds a lead with empty optional fields to the dataset.</summary>
    Friend Shared Function NewLead(ds As edbDataSet, title As String) As edbDataSet.leadsRow
        ' Every string column is set to "" so that none stays DBNull, because typed-row getters
        ' such as title throw StrongTypingException on DBNull when the row is read back.
        Dim row = ds.leads.NewleadsRow()
        For Each column As DataColumn In ds.leads.Columns
            If column.DataType Is GetType(String) Then row(column) = ""
        Next
        row.status = "New" : row.title = title : row.desc = "details"
        ' The 250 ms part lets the read-back at 579 check that the fraction of a second survives
        ' the save.
        row.dateadded = New Date(2026, 12, 1, 10, 30, 15, 250) : row.datemodified = row.dateadded
        ds.leads.AddleadsRow(row)
        Return row
    End Function

    <Fact>
    Public Sub LeadIsSavedReadBackChangedAndDeleted()
        FreshCopy()
        Dim adapter As New leadsTableAdapter()
        Dim ds As New edbDataSet()
        NewLead(ds, "Developer")
        adapter.Update(ds)

        Dim read As New edbDataSet()
        adapter.Fill(read.leads)
        Assert.Equal(1, read.leads.Count)
        Assert.Equal("Developer", read.leads(0).title)
        Assert.Equal(New Date(2026, 12, 1, 10, 30, 15, 250), read.leads(0).dateadded)

        read.leads(0).title = "Senior Developer"
        adapter.Update(read)
        Dim changed As New edbDataSet()
        adapter.Fill(changed.leads)
        Assert.Equal("Senior Developer", changed.leads(0).title)

        changed.leads(0).Delete()
        adapter.Update(changed)
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub CalendarEntryIsSavedReadBackChangedAndDeleted()
        FreshCopy()
        Dim adapter As New calendarTableAdapter()
        Dim ds As New edbDataSet()
        ds.calendar.AddcalendarRow(1, New Date(2026, 12, 20, 9, 0, 0), New Date(2026, 12, 19, 9, 0, 0), 1, "Interview", "Bring resume", 0, 1, 2)
        adapter.Update(ds)

        Dim read As New edbDataSet()
        adapter.Fill(read.calendar)
        Dim entry = read.calendar(0)
        Assert.Equal("Interview", entry.caltitle)
        Assert.Equal(CByte(1), entry.caltype)
        Assert.Equal(New Date(2026, 12, 20, 9, 0, 0), entry.caldatedue)

        entry.caldatedue = New Date(2026, 12, 21, 14, 0, 0)
        adapter.Update(read)
        Dim changed As New edbDataSet()
        adapter.Fill(changed.calendar)
        Assert.Equal(New Date(2026, 12, 21, 14, 0, 0), changed.calendar(0).caldatedue)

        changed.calendar(0).Delete()
        adapter.Update(changed)
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub JobSiteEnabledAndMiscRowChangesAreSaved()
        FreshCopy()
        Dim sites As New jobwebsitesTableAdapter()
        Dim misc As New miscTableAdapter()
        Dim ds As New edbDataSet()
        ds.jobwebsites.AddjobwebsitesRow("Jobs", "http://jobs.example", 1, 1)
        sites.Update(ds)
        ' Refilling after the insert loads the row as the database holds it, so the change at 627
        ' is an update of that stored row.
        sites.Fill(ds.jobwebsites)
        ds.jobwebsites(0).siteenabled = 0
        sites.Update(ds)

        misc.Fill(ds.misc)
        Assert.Equal(1, ds.misc.Count)
        ' A fresh database already holds exactly one misc row, with this registration code.
        Assert.Equal("00000-00000-00000-00000-00000", ds.misc(0).regcode)
        ds.misc(0).agreeeula = 1
        misc.Update(ds)
        ' The 125 ms part checks that the fraction of a second survives an update, not just an
        ' insert.
        Dim installed As New Date(2026, 12, 14, 8, 15, 42, 125)
        ds.misc(0).installdate = installed
        misc.Update(ds)

        Dim read As New edbDataSet()
        sites.Fill(read.jobwebsites)
        misc.Fill(read.misc)
        Assert.Equal(CByte(0), read.jobwebsites(0).siteenabled)
        Assert.Equal(CByte(1), read.misc(0).agreeeula)
        Assert.Equal(installed, read.misc(0).installdate)
    End Sub

    <Fact>
    Public Sub UpdateOfAMissingRowRaisesConcurrencyError()
        FreshCopy()
        Dim adapter As New leadsTableAdapter()
        Dim ds As New edbDataSet()
        NewLead(ds, "Tester")
        adapter.Update(ds)
        adapter.Fill(ds.leads)
        Dim stale As New edbDataSet()
        ' The stale copy is read before the delete at 657, so it still holds the row the database
        ' no longer has.
        adapter.Fill(stale.leads)
        ds.leads(0).Delete()
        adapter.Update(ds)

        stale.leads(0).title = "Changed"
        ' The update finds no row to change and affects zero rows, and DbDataAdapter.Update
        ' reports that as DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(stale))
    End Sub
End Class
