' The maintained tables through their TableAdapters against MariaDB: list, add, edit, remove.
<Collection("database")>
Public Class MaintainedTablesTests

    <Fact>
    Public Sub BccIsListedAddedEditedAndRemoved()
        ' Token makes the name unique in the shared database, so Single and the StartsWith filters
        ' below see only this test's rows.
        Dim name = Db.Token()
        Dim adapter As New bccTableAdapter()
        ' Insert returns the number of rows written, here 1.
        Assert.Equal(1, adapter.Insert(name, "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1))
        Dim row = adapter.GetData().Single(Function(r) CStr(r("names")) = name)
        Dim id = CInt(row("id"))
        ' Update takes the nine new values, then the id, then the nine values the row held before;
        ' the row changes only while all of those originals still match, as
        ' StaleOriginalsChangeNoRow shows, so the count is 1.
        Assert.Equal(1, adapter.Update(name, "Purok 2", "Ampayon", "", "0917", "inactive", "0001A", "B-1", 2,
                                       id, name, "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1))

        Dim ds As New quabeFen()
        ' Fill loads the bcc rows into the typed table, so FindByid can reach the edited row by
        ' its key.
        adapter.Fill(ds.bcc)
        Dim edited = ds.bcc.FindByid(id)
        Assert.Equal("inactive", CStr(edited("status")))
        edited("contact") = "0999"
        ds.bcc.AddbccRow(name & "b", "Purok 3", "Ampayon", "", "", "active", "0002A", "B-2", 3)
        ' Update(ds) sends the bcc table's pending changes, the contact edit and the added row,
        ' and returns 2 for the two rows written.
        Assert.Equal(2, adapter.Update(ds))
        Dim saved = adapter.GetData().Where(Function(r) CStr(r("names")).StartsWith(name)).OrderBy(Function(r) r("names")).ToList()
        ' Ordered by name, the original row comes before name & "b", so its contact is "0999" and
        ' the added row's is "".
        Assert.Equal({"0999", ""}, saved.Select(Function(r) CStr(r("contact"))))

        ' The originals passed to Delete are the stored values after both edits; any stale one
        ' would delete nothing.
        Assert.Equal(1, adapter.Delete(id, name, "Purok 2", "Ampayon", "", "0999", "inactive", "0001A", "B-1", 2))
        Assert.DoesNotContain(adapter.GetData(), Function(r) CStr(r("names")) = name)
    End Sub

    <Fact>
    Public Sub PcoIsListedAddedEditedAndRemoved()
        Dim name = Db.Token()
        Dim adapter As New pcoTableAdapter()
        Assert.Equal(1, adapter.Insert(name, "Purok 1", "Ampayon", "Bea Coord", "", "0917", "active", "0001A", "P-1", 1))
        Dim id = CInt(adapter.GetData().Single(Function(r) CStr(r("names")) = name)("id"))
        Assert.Equal(1, adapter.Update(name, "Purok 1", "Ampayon", "Cid Coord", "", "0917", "active", "0001A", "P-1", 1,
                                       id, name, "Purok 1", "Ampayon", "Bea Coord", "", "0917", "active", "0001A", "P-1", 1))

        Dim table As New quabeFen.pcoDataTable()
        adapter.Fill(table)
        Dim edited = table.FindByid(id)
        Assert.Equal("Cid Coord", CStr(edited("bcc")))
        edited("number") = 5
        Dim added = table.AddpcoRow(name & "b", "Purok 2", "Ampayon", "Cid Coord", "", "", "active", "0002A", "P-2", 6)
        ' Update also takes just an array of rows, writing the edit and the insert in one call.
        Assert.Equal(2, adapter.Update(New DataRow() {edited, added}))
        ' The edited row's number goes from 1 to 5 and the added row has 6, so the saved numbers
        ' are 5 and 6.
        Assert.Equal({5, 6}, adapter.GetData().Where(Function(r) CStr(r("names")).StartsWith(name)).Select(Function(r) CInt(r("number"))).OrderBy(Function(n) n))

        ' The original number here is 5, the value the row update saved.
        Assert.Equal(1, adapter.Delete(id, name, "Purok 1", "Ampayon", "Cid Coord", "", "0917", "active", "0001A", "P-1", 5))
        Assert.DoesNotContain(adapter.GetData(), Function(r) CStr(r("names")) = name)
    End Sub

    <Fact>
    Public Sub HhlIsListedAddedEditedAndRemoved()
        Dim name = Db.Token()
        Dim adapter As New hhlTableAdapter()
        Assert.Equal(1, adapter.Insert(name, "Purok 1", "Ampayon", "Pia Coord", "", "0917", "active", "0001A"))
        Dim id = CInt(adapter.GetData().Single(Function(r) CStr(r("names")) = name)("id"))
        Assert.Equal(1, adapter.Update(name, "Purok 1", "Ampayon", "Pio Coord", "", "0917", "active", "0001A",
                                       id, name, "Purok 1", "Ampayon", "Pia Coord", "", "0917", "active", "0001A"))

        Dim table As New quabeFen.hhlDataTable()
        adapter.Fill(table)
        Dim edited = table.FindByid(id)
        Assert.Equal("Pio Coord", CStr(edited("pcc")))
        edited("precint") = "0009A"
        ' A single row can be sent on its own; once saved it no longer counts as a pending change.
        Assert.Equal(1, adapter.Update(edited))
        table.AddhhlRow(name & "b", "Purok 2", "Ampayon", "Pio Coord", "", "", "active", "0002A")
        ' Only the added row is pending now, so updating the whole table writes 1.
        Assert.Equal(1, adapter.Update(table))
        ' Ordered by name: the edited row's new precinct 0009A, then the added row's 0002A.
        Assert.Equal({"0009A", "0002A"}, adapter.GetData().Where(Function(r) CStr(r("names")).StartsWith(name)).OrderBy(Function(r) r("names")).Select(Function(r) CStr(r("precint"))))

        Assert.Equal(1, adapter.Delete(id, name, "Purok 1", "Ampayon", "Pio Coord", "", "0917", "active", "0009A"))
        Assert.DoesNotContain(adapter.GetData(), Function(r) CStr(r("names")) = name)
    End Sub

    <Fact>
    Public Sub PurokIsListedAddedEditedAndRemoved()
        Dim barangay = Db.Token()
        Dim adapter As New purokTableAdapter()
        Assert.Equal(1, adapter.Insert("Purok 1", barangay))
        Dim id = CInt(adapter.GetData().Single(Function(r) CStr(r("barangay")) = barangay)("id"))
        ' purok's Update takes the new purok and barangay, then the id and the two original
        ' values.
        Assert.Equal(1, adapter.Update("Purok One", barangay, id, "Purok 1", barangay))

        Dim table As New quabeFen.purokDataTable()
        adapter.Fill(table)
        Dim edited = table.FindByid(id)
        Assert.Equal("Purok One", CStr(edited("purok")))
        edited("purok") = "Purok Uno"
        table.AddpurokRow("Purok 2", barangay)
        ' The rename and the added purok go out in one Update, 2 rows.
        Assert.Equal(2, adapter.Update(table))
        ' Sorted as text, "Purok 2" comes before "Purok Uno".
        Assert.Equal({"Purok 2", "Purok Uno"}, adapter.GetData().Where(Function(r) CStr(r("barangay")) = barangay).Select(Function(r) CStr(r("purok"))).OrderBy(Function(p) p))

        Assert.Equal(1, adapter.Delete(id, "Purok Uno", barangay))
        ' Only the added purok is left in this barangay.
        Assert.Equal({"Purok 2"}, adapter.GetData().Where(Function(r) CStr(r("barangay")) = barangay).Select(Function(r) CStr(r("purok"))))
    End Sub

    <Fact>
    Public Sub RecruitedMemberIsListedAddedEditedAndRemoved()
        Dim name = Db.Token()
        Dim adapter As New full_data_entryTableAdapter()
        Assert.Equal(1, adapter.Insert(1, name, "Purok 1", "1980-03-04", "M", "0001A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", Nothing))
        Dim id = CInt(adapter.GetData().Single(Function(r) CStr(r("name")) = name)("id"))
        ' The twelve new values set cardno to "M-1" while the original cardno is Nothing; the
        ' update still matches the null stored value and returns 1.
        Assert.Equal(1, adapter.Update(1, name, "Purok 1", "1980-03-04", "M", "0001A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", "M-1",
                                       id, 1, name, "Purok 1", "1980-03-04", "M", "0001A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", Nothing))

        Dim table As New quabeFen.full_data_entryDataTable()
        adapter.Fill(table)
        Dim edited = table.FindByid(id)
        Assert.Equal("M-1", CStr(edited("cardno")))
        edited("statusv") = "moved"
        table.Addfull_data_entryRow(2, name & "b", "Purok 2", "1981-05-06", "F", "0002A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", Nothing)
        ' The statusv edit and the added member make 2 written rows.
        Assert.Equal(2, adapter.Update(table))
        Dim saved = adapter.GetData().Where(Function(r) CStr(r("name")).StartsWith(name)).OrderBy(Function(r) r("name")).ToList()
        Assert.Equal({"moved", "active"}, saved.Select(Function(r) CStr(r("statusv"))))
        ' The added row was given Nothing for cardno, and it comes back null.
        Assert.True(saved(1).IsNull("cardno"))

        Assert.Equal(1, adapter.Delete(id, 1, name, "Purok 1", "1980-03-04", "M", "0001A", "Ampayon", "Butuan", "Agusan", "moved", "Hal Leader", "M-1"))
        ' A Nothing original cardno still matches the stored null, so this delete removes the
        ' added member.
        Assert.Equal(1, adapter.Delete(CInt(saved(1)("id")), 2, name & "b", "Purok 2", "1981-05-06", "F", "0002A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", Nothing))
        Assert.DoesNotContain(adapter.GetData(), Function(r) CStr(r("name")).StartsWith(name))
    End Sub

    <Fact>
    Public Sub MasterlistVoterIsEditedAndRemoved()
        Dim name = Db.Token()
        Db.AddVoter(name, "Ampayon")
        Dim adapter As New full_dataTableAdapter()
        ' full_data is read through GetDataBy, whose rows have typed name and id properties.
        Dim id = CInt(adapter.GetDataBy().Single(Function(r) r.name = name).id)
        ' Only legend changes, from "" to "A".
        Assert.Equal(1, adapter.Update(1, name, "Purok 1", "1990-01-02", "F", "0001A", "Ampayon", "Butuan", "Agusan", "A", "",
                                       id, 1, name, "Purok 1", "1990-01-02", "F", "0001A", "Ampayon", "Butuan", "Agusan", "", ""))

        Dim table As New quabeFen.full_dataDataTable()
        adapter.FillBy(table)
        Dim edited = table.FindByid(id)
        Assert.Equal("A", CStr(edited("legend")))
        ' Setting the typed property marks the row modified, just as setting the column by name
        ' does.
        edited.address = "Purok 2"
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal("Purok 2", adapter.GetDataBy().Single(Function(r) r.id = id).address)

        ' The originals carry both edits, address "Purok 2" and legend "A".
        Assert.Equal(1, adapter.Delete(id, 1, name, "Purok 2", "1990-01-02", "F", "0001A", "Ampayon", "Butuan", "Agusan", "A", ""))
        Assert.DoesNotContain(adapter.GetDataBy(), Function(r) r.name = name)
    End Sub

    <Fact>
    Public Sub StaleOriginalsChangeNoRow()
        Dim name = Db.Token()
        Dim adapter As New bccTableAdapter()
        adapter.Insert(name, "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1)
        Dim table = adapter.GetData()
        Dim row = table.Single(Function(r) CStr(r("names")) = name)
        Dim id = CInt(row("id"))
        ' Changing status outside the adapter makes every original "active" passed below stale.
        Db.Exec("UPDATE bcc SET status = 'inactive' WHERE id = @p0", id)

        ' The stored row no longer matches the originals, so nothing is updated and the call
        ' returns 0 without throwing.
        Assert.Equal(0, adapter.Update(name, "Purok 2", "Ampayon", "", "0917", "active", "0001A", "B-1", 1,
                                       id, name, "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1))
        ' Delete with the same stale originals also reports 0 rows.
        Assert.Equal(0, adapter.Delete(id, name, "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1))
        row("purok") = "Purok 2"
        ' Through Update(table), a modified row that updates no stored row counts as a concurrency
        ' failure, so DBConcurrencyException is thrown.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        ' The stored purok is still "Purok 1", since neither the direct calls nor the table update
        ' wrote anything.
        Assert.Equal("Purok 1", CStr(adapter.GetData().Single(Function(r) CInt(r("id")) = id)("purok")))
    End Sub

End Class
