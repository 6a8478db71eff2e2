' The typed DataSet quabeFen in memory: its tables, rows, row events, XML and copies.
Public Class DataSetTests

    ''' <summary>
    ''' Names of the typed tables a quabeFen must hold; AssertTypedTables checks that each one can
    ''' be reached both by this name and by a property of the same name.
    ''' </summary>
    Private Shared ReadOnly TableNames As String() = {"full_data", "full_data_entry", "bcc", "hhl", "pco", "purok",
        "DataTable1", "DataTable2", "DataTable4", "bccdetails", "pccdetails", "hlldetails", "NotRecruited",
        "DataTable3", "DataTable5", "DataTable6", "BCCcard", "PCCcard", "HHLcard", "MEMcard"}

    ''' <summary>
    ''' Run on new, read-back, cloned and copied DataSets, so every way of building a quabeFen must
    ''' keep all twenty tables typed: nested in quabeFen, named after the table plus "DataTable",
    ''' the same object the property returns, and with columns.
    ''' </summary>
    Private Shared Sub AssertTypedTables(ds As quabeFen)
        Assert.Equal(20, ds.Tables.Count)
        For Each name In TableNames
            Dim table = ds.Tables(name)
            Assert.Equal(GetType(quabeFen), table.GetType().DeclaringType)
            Assert.Equal(name & "DataTable", table.GetType().Name)
            ' Reflection reads the property named like the table, and Assert.Same fails if that
            ' property and the Tables collection hand out different objects.
            Assert.Same(table, GetType(quabeFen).GetProperty(name).GetValue(ds))
            Assert.NotEmpty(table.Columns)
        Next
    End Sub

    <Fact>
    Public Sub NewDataSetHoldsItsTwentyTypedTables()
        Dim ds As New quabeFen()
        AssertTypedTables(ds)
        ' The column order matters, since ItemArray values and Rows.Add arguments elsewhere follow
        ' it.
        Assert.Equal({"cardno", "hhlidno", "names", "purok", "barangay", "precint"},
                     ds.HHLcard.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(GetType(Integer), ds.PCCcard.Columns("pccidno").DataType)
        Assert.Same(ds.NotRecruited.Columns("precinct_number"), ds.NotRecruited.precinct_numberColumn)
        ' DataTable3 has 28 columns, which is why AddDataTable3Row below takes 28 values.
        Assert.Equal(28, ds.DataTable3.Columns.Count)
    End Sub

    <Fact>
    Public Sub TypedRowsAreAddedFoundByIdAndRemoved()
        Dim ds As New quabeFen()
        Dim voter = ds.full_data.Addfull_dataRow(1, "Ana Cruz", "Purok 1", "1990-01-02", "F", "0001A", "Ampayon", "Butuan", "Agusan", "", "")
        Dim member = ds.full_data_entry.Addfull_data_entryRow(1, "Ben Diaz", "Purok 1", "1980-03-04", "M", "0001A", "Ampayon", "Butuan", "Agusan", "active", "Hal Leader", Nothing)
        Dim bcc = ds.bcc.AddbccRow("Bea Coord", "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1)
        Dim hhl = ds.hhl.AddhhlRow("Hal Leader", "Purok 1", "Ampayon", "Pia Coord", "", "0918", "active", "0001A")
        Dim pco = ds.pco.AddpcoRow("Pia Coord", "Purok 1", "Ampayon", "Bea Coord", "", "0919", "active", "0001A", "P-1", 2)
        Dim purok = ds.purok.AddpurokRow("Purok 1", "Ampayon")
        Dim added As DataRow() = {voter, member, bcc, hhl, pco, purok}
        ' Rows added in memory get negative ids from the id column, before any database has seen
        ' them.
        Assert.All(added, Sub(r) Assert.True(CInt(r("id")) < 0))
        ' full_data exposes id as a typed property; the other tables are read through the column
        ' name.
        Assert.Same(voter, ds.full_data.FindByid(voter.id))
        Assert.Same(member, ds.full_data_entry.FindByid(CInt(member("id"))))
        Assert.Same(bcc, ds.bcc.FindByid(CInt(bcc("id"))))
        Assert.Same(hhl, ds.hhl.FindByid(CInt(hhl("id"))))
        Assert.Same(pco, ds.pco.FindByid(CInt(pco("id"))))
        Assert.Same(purok, ds.purok.FindByid(CInt(purok("id"))))
        Assert.Equal("Bea Coord", CStr(pco("bcc")))

        Dim second = ds.bcc.NewbccRow()
        ' Nothing in the id slot leaves the id column to fill it when the row is added.
        second.ItemArray = New Object() {Nothing, "Cid Coord", "Purok 2", "Ampayon", "", "", "active", "0002A", "B-2", 3}
        ds.bcc.AddbccRow(second)
        ' Each new row takes the previous id minus one: the first bcc row got -1, so second gets
        ' -2.
        Assert.Equal(CInt(bcc("id")) - 1, CInt(second("id")))
        Assert.Same(second, ds.bcc.FindByid(CInt(second("id"))))

        ds.bcc.RemovebccRow(bcc)
        ds.purok.RemovepurokRow(purok)
        ' second + 1 is the removed bcc row's id, so after RemovebccRow FindByid finds nothing.
        Assert.Null(ds.bcc.FindByid(CInt(second("id")) + 1))
        Assert.Equal(1, ds.bcc.Rows.Count)
        Assert.Empty(ds.purok.Rows)
        ' The values follow column order with id first; reusing second's id breaks the id key, so
        ' Rows.Add throws and the table keeps one row.
        Assert.Throws(Of ConstraintException)(Sub() ds.bcc.Rows.Add(second("id"), "Dup", "", "", "", "", "", "", "", 0))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheRowAndTheAction()
        Dim ds As New quabeFen()
        Dim seen As New List(Of (String, DataRow))
        AddHandler ds.PCCcard.PCCcardRowChanging, Sub(s, e) seen.Add(("changing " & e.Action.ToString(), e.Row))
        AddHandler ds.PCCcard.PCCcardRowChanged, Sub(s, e) seen.Add(("changed " & e.Action.ToString(), e.Row))
        AddHandler ds.PCCcard.PCCcardRowDeleting, Sub(s, e) seen.Add(("deleting " & e.Action.ToString(), e.Row))
        AddHandler ds.PCCcard.PCCcardRowDeleted, Sub(s, e) seen.Add(("deleted " & e.Action.ToString(), e.Row))
        ' NewRow on the typed table builds a PCCcardRow; the cast only gives it that static type.
        Dim card As quabeFen.PCCcardRow = CType(ds.PCCcard.NewRow(), quabeFen.PCCcardRow)
        card.ItemArray = New Object() {"P-7", 7, "Pia Coord", "Purok 1", "Ampayon", "0001A"}
        ds.PCCcard.Rows.Add(card)
        ' The row is still only added, so Delete removes it outright, yet both deleting events
        ' still fire.
        card.Delete()
        ' Changing comes before changed and deleting before deleted, each carrying the action that
        ' caused it.
        Assert.Equal({"changing Add", "changed Add", "deleting Delete", "deleted Delete"}, seen.Select(Function(x) x.Item1))
        Assert.All(seen, Sub(x) Assert.Same(card, x.Item2))

        Dim names As New List(Of String)
        ' Each handler reads the row its own way, by typed property, by column name or by typed
        ' Expr8bccnames, and records that value with the action.
        AddHandler ds.NotRecruited.NotRecruitedRowChanged, Sub(s, e) names.Add(e.Row.name & " " & e.Action.ToString())
        AddHandler ds.HHLcard.HHLcardRowDeleting, Sub(s, e) names.Add(e.Row("names").ToString() & " " & e.Action.ToString())
        AddHandler ds.DataTable3.DataTable3RowChanging, Sub(s, e) names.Add(e.Row.Expr8bccnames & " " & e.Action.ToString())
        Dim voter = ds.NotRecruited.NewRow()
        voter.ItemArray = New Object() {"Ana Cruz", "Ampayon", "Purok 1", "0001A"}
        ds.NotRecruited.Rows.Add(voter)
        ' Rows.Add with values returns the new row, whose Delete then raises HHLcardRowDeleting.
        Dim hhlCard = ds.HHLcard.Rows.Add("H-1", 1, "Hal Leader", "Purok 1", "Ampayon", "0001A")
        hhlCard.Delete()
        ' The 23rd value, "Bea Coord", lands in Expr8bccnames, which the changing handler reports.
        ds.DataTable3.AddDataTable3Row("n", "a", "b", "g", "p", "br", "s", "pco", "names", "pu", "pcc", "c", "st", "pr", "bcc",
            "e1", "e2", "e3", "e4", "e5", "e6", "e7", "Bea Coord", "e9", "e10", "e11", "e12", "e13")
        ' Only the subscribed events are collected: NotRecruited changed on add, HHLcard deleting,
        ' DataTable3 changing on add.
        Assert.Equal({"Ana Cruz Add", "Hal Leader Delete", "Bea Coord Add"}, names)
    End Sub

    ''' <summary>
    ''' One row in each of four tables, accepted so they read back as unchanged rows; AssertFilled
    ''' checks these exact values.
    ''' </summary>
    Private Shared Function Filled() As quabeFen
        Dim ds As New quabeFen()
        ds.bcc.AddbccRow("Bea Coord", "Purok 1", "Ampayon", "", "0917", "active", "0001A", "B-1", 1)
        ds.NotRecruited.Rows.Add("Ana Cruz", "Ampayon", "Purok 1", "0001A")
        ds.PCCcard.Rows.Add("P-7", 7, "Pia Coord", "Purok 1", "Ampayon", "0001A")
        ds.HHLcard.Rows.Add("H-1", 1, "Hal Leader", "Purok 1", "Ampayon", "0001A")
        ds.AcceptChanges()
        Return ds
    End Function

    Private Shared Sub AssertFilled(ds As quabeFen)
        AssertTypedTables(ds)
        ' The only bcc row of a fresh DataSet got id -1, and AcceptChanges keeps it.
        Assert.Equal("Bea Coord", CStr(ds.bcc.FindByid(-1)("names")))
        Assert.Equal("0001A", CStr(ds.NotRecruited.Rows(0)("precinct_number")))
        Assert.Equal(7, CInt(ds.PCCcard.Rows(0)("pccidno")))
        Assert.Equal("Hal Leader", CStr(ds.HHLcard.Rows(0)("names")))
        ' IsType checks the exact type, so read-back rows must be the typed row classes, not plain
        ' DataRow.
        Assert.IsType(Of quabeFen.NotRecruitedRow)(ds.NotRecruited.Rows(0))
        Assert.IsType(Of quabeFen.PCCcardRow)(ds.PCCcard.Rows(0))
    End Sub

    <Fact>
    Public Sub XmlWithSchemaComesBackIntoANewDataSet()
        Dim stream As New MemoryStream()
        ' WriteSchema puts the schema in the stream ahead of the data, so ReadXml can rebuild the
        ' rows without a separate schema.
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' Rewind, or ReadXml would start at the end of the stream and read nothing.
        stream.Position = 0
        Dim back As New quabeFen()
        back.ReadXml(stream)
        AssertFilled(back)

        ' The XmlSerializer round trip must also give back a full typed DataSet with the same
        ' values.
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(quabeFen))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        AssertFilled(CType(serializer.Deserialize(New StringReader(text.ToString())), quabeFen))

        Dim schemas As New Xml.Schema.XmlSchemaSet()
        quabeFen.GetTypedDataSetSchema(schemas)
        ' GetTypedDataSetSchema adds the DataSet's schema to the set under its target namespace.
        Assert.True(schemas.Contains("http://tempuri.org/quabeFen.xsd"))
    End Sub

    <Fact>
    Public Sub XmlSerializerTakesATypedTable()
        Dim voters As New quabeFen.NotRecruitedDataTable()
        voters.Rows.Add("Ana Cruz", "Ampayon", "Purok 1", "0001A")
        Dim cards As New quabeFen.PCCcardDataTable()
        cards.Rows.Add("P-7", 7, "Pia Coord", "Purok 1", "Ampayon", "0001A")
        ' Each table goes through an XmlSerializer made for its own typed class.
        For Each table As DataTable In {voters, cards}
            Dim serializer As New Xml.Serialization.XmlSerializer(table.GetType())
            Dim text As New StringWriter()
            serializer.Serialize(text, table)
            Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), DataTable)
            Assert.IsType(table.GetType(), back)
            ' ItemArray equality compares every value in column order, including the integer
            ' pccidno.
            Assert.Equal(table.Rows(0).ItemArray, back.Rows(0).ItemArray)
            Assert.IsType(table.Rows(0).GetType(), back.Rows(0))
        Next
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedTables()
        Dim ds = Filled()
        ' Clone copies the tables and columns but no rows, so bcc is empty yet still typed.
        Dim clone = CType(ds.Clone(), quabeFen)
        AssertTypedTables(clone)
        Assert.Empty(clone.bcc.Rows)
        clone.PCCcard.Rows.Add("P-8", 8, "Pio Coord", "Purok 2", "Ampayon", "0002A")
        Assert.IsType(Of quabeFen.PCCcardRow)(clone.PCCcard.Rows(0))
        ' pccidno is the second column, matching the order of the values used to add cards.
        Assert.Same(clone.PCCcard.Columns("pccidno"), clone.PCCcard.Columns(1))
        ' Copy takes the rows as well, so it must pass the same checks as Filled itself.
        AssertFilled(CType(ds.Copy(), quabeFen))
    End Sub

End Class
