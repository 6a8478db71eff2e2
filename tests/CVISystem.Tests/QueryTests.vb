' Every query of the TableAdapters, on rows each test records itself.
<Collection("database")>
Public Class QueryTests

    ' One BCC, a PCC under it, a household leader (HHL) under that PCC and a member under that HHL.
    Private Class Chain
        ''' <summary>
        ''' Names of one recorded chain; each name is a fresh token with a one-letter level prefix,
        ''' while Barangay may be shared between chains.
        ''' </summary>
        Public Barangay, Purok, Bcc, Pcc, Hhl, Member As String
    End Class

    ''' <summary>
    ''' Records a chain top-down, each level naming its parent by name; a Nothing barangay becomes a
    ''' fresh token, so chains recorded without one never share a barangay.
    ''' </summary>
    Private Shared Function Record(Optional barangay As String = Nothing, Optional purok As String = "Purok 1",
                                   Optional status As String = "active") As Chain
        ' The b, p, h and m prefixes keep the four names apart; RecruitsFoundByAnyNameInTheChain
        ' strips them off again.
        Dim c As New Chain With {.Barangay = If(barangay, Db.Token()), .Purok = purok,
            .Bcc = "b" & Db.Token(), .Pcc = "p" & Db.Token(), .Hhl = "h" & Db.Token(), .Member = "m" & Db.Token()}
        ' Each level gets its own precinct, 0001A for the BCC up to 0004A for the member, so the
        ' precinct queries can tell levels apart; every chain's BCC has card B-1 and its PCC P-1.
        Call New bccTableAdapter().Insert(c.Bcc, purok, c.Barangay, "", "0917", status, "0001A", "B-1", 1)
        Call New pcoTableAdapter().Insert(c.Pcc, purok, c.Barangay, c.Bcc, "", "0918", status, "0002A", "P-1", 1)
        Call New hhlTableAdapter().Insert(c.Hhl, purok, c.Barangay, c.Pcc, "", "0919", status, "0003A")
        ' The member has a fixed birthday and town, and the same status as the other three levels.
        Call New full_data_entryTableAdapter().Insert(1, c.Member, purok, "1980-03-04", "M", "0004A", c.Barangay, "Butuan", "Agusan", status, c.Hhl, Nothing)
        Return c
    End Function

    ' A member whose HHL stands nowhere: every chain query leaves it out.
    Private Shared Function Orphan(barangay As String) As String
        ' The HHL name is a new token that no hhl row has, so the chain breaks at its first link.
        Dim name = "m" & Db.Token()
        Call New full_data_entryTableAdapter().Insert(1, name, "Purok 1", "1980-03-04", "M", "0004A", barangay, "Butuan", "Agusan", "active", "h" & Db.Token(), Nothing)
        Return name
    End Function

    Private Shared Function Column(table As DataTable, name As String) As List(Of String)
        ' Values come in the table's row order, which the tests comparing whole lists depend on.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(name))).ToList()
    End Function

    ''' <summary>
    ''' Counting and duplicate queries are filled into a DataSet with EnforceConstraints off, so the
    ''' typed tables' key and column rules are not checked on those rows.
    ''' </summary>
    Private Shared Function Loose() As quabeFen
        Return New quabeFen() With {.EnforceConstraints = False}
    End Function

    Private Shared Function Id(table As DataTable, column As String, value As String) As Integer
        ' Single throws unless exactly one row holds the value, which the unique token names make
        ' true.
        Return CInt(table.Rows.Cast(Of DataRow).Single(Function(r) CStr(r(column)) = value)("id"))
    End Function

    ' ---- full_data (voters' masterlist)

    <Fact>
    Public Sub VotersOfAnAddress()
        ' The address is a token because Fillbypurok selects by address, not by barangay.
        Dim address = Db.Token()
        Db.AddVoter("Zed", "Ampayon", address)
        Db.AddVoter("Ana", "Libertad", address)
        Db.AddVoter("Ben", "Ampayon", address & "x")
        Dim table As New quabeFen.full_dataDataTable()
        ' Both voters at that address count, though they live in different barangays; the one at
        ' address & "x" does not.
        Assert.Equal(2, New full_dataTableAdapter().Fillbypurok(table, address))
        ' Zed was added first, so the expected order means the rows come back sorted by name.
        Assert.Equal({"Ana", "Zed"}, Column(table, "name"))
    End Sub

    <Fact>
    Public Sub AllVoters()
        Dim name = Db.Token()
        Db.AddVoter(name, "Ampayon")
        Dim voter = New full_dataTableAdapter().GetDataBy().Single(Function(r) r.name = name)
        Assert.Equal("Ampayon", CStr(voter("barangay")))
        Assert.IsType(Of quabeFen.full_dataRow)(voter)
    End Sub

    <Fact>
    Public Sub VotersOfAPrecinctInABarangay()
        Dim barangay = Db.Token()
        Db.AddVoter("In", barangay, precinct:="0001A")
        Db.AddVoter("OtherPrecinct", barangay, precinct:="0002A")
        Db.AddVoter("OtherBarangay", barangay & "x", precinct:="0001A")
        ' Each other voter misses on one of the two filters, so only the voter with both the
        ' precinct and the barangay is returned.
        Assert.Equal({"In"}, Column(New full_dataTableAdapter().GetDataBy1("0001A", barangay), "name"))
    End Sub

    <Fact>
    Public Sub VotersStandingTwiceInTheMasterlist()
        ' twice is stored twice with one name and birthday in two barangays; once is stored twice
        ' with two birthdays.
        Dim twice = Db.Token(), once = Db.Token()
        Db.AddVoter(twice, "Ampayon", birthday:="1970-01-01")
        Db.AddVoter(twice, "Libertad", birthday:="1970-01-01")
        Db.AddVoter(once, "Ampayon", birthday:="1970-01-01")
        Db.AddVoter(once, "Ampayon", birthday:="1971-02-02")
        Dim ds = Loose()
        Call New full_dataTableAdapter().FillByDuplicatedMasterlist(ds.full_data)
        Dim names = Column(ds.full_data, "name")
        ' The pair of twice comes back as one row, so duplicates are judged by name and birthday,
        ' not barangay; once is left out because its birthdays differ.
        Assert.Single(names, twice)
        Assert.DoesNotContain(once, names)
    End Sub

    <Fact>
    Public Sub VotersOfAPurokPrecinctAndBarangay()
        Dim barangay = Db.Token()
        Db.AddVoter("In", barangay, "Purok 1", "0001A")
        Db.AddVoter("OtherPurok", barangay, "Purok 2", "0001A")
        Db.AddVoter("OtherPrecinct", barangay, "Purok 1", "0002A")
        Dim table As New quabeFen.full_dataDataTable()
        ' The arguments go precinct, barangay, purok, and each other voter misses on exactly one
        ' of them.
        Call New full_dataTableAdapter().FillByPurokPrecint(table, "0001A", barangay, "Purok 1")
        Assert.Equal({"In"}, Column(table, "name"))
    End Sub

    <Fact>
    Public Sub VotersCountedPerPurok()
        Dim barangay = Db.Token()
        Db.AddVoter("A", barangay, "Purok 1")
        Db.AddVoter("B", barangay, "Purok 1")
        Db.AddVoter("C", barangay, "Purok 2")
        Dim ds = Loose()
        Call New full_dataTableAdapter().FillByPurokSum(ds.full_data, "Purok 1", barangay)
        ' The query groups the purok's voters into a single row.
        Dim row = Assert.Single(ds.full_data.Rows.Cast(Of DataRow))
        ' Two voters live in Purok 1, so Expr1 counts 2 and address holds the purok.
        Assert.Equal(2L, CLng(row("Expr1")))
        Assert.Equal("Purok 1", CStr(row("address")))
    End Sub

    ' ---- full_data_entry (recruited members)

    <Fact>
    Public Sub MembersOfABarangay()
        Dim c = Record()
        ' A member in another barangay, which must not appear.
        Dim other = Orphan(c.Barangay & "x")
        Dim table As New quabeFen.full_data_entryDataTable()
        Call New full_data_entryTableAdapter().FillByhhl_bgy(table, c.Barangay)
        Assert.Equal({c.Member}, Column(table, "name"))
    End Sub

    <Fact>
    Public Sub MembersOfAPurokInABarangay()
        Dim c = Record()
        ' A second chain in the same barangay but in Purok 2, which the purok filter must drop.
        Dim elsewhere = Record(c.Barangay, "Purok 2")
        Assert.Equal({c.Member}, Column(New full_data_entryTableAdapter().GetDataBy(c.Barangay, "Purok 1"), "name"))
    End Sub

    <Fact>
    Public Sub MembersOfAHouseholdLeader()
        Dim c = Record()
        Dim other = Record(c.Barangay)
        ' GetDataBypco is given an HHL name and returns that HHL's members only.
        Assert.Equal({c.Member}, Column(New full_data_entryTableAdapter().GetDataBypco(c.Hhl), "name"))
    End Sub

    <Fact>
    Public Sub MembersOfAPrecinctInABarangay()
        Dim c = Record()
        Orphan(c.Barangay & "x")
        Dim ds = Loose()
        ' 0004A is the precinct Record gives members; the orphan shares it but lives in another
        ' barangay and stays out.
        Call New full_data_entryTableAdapter().FillByprecintBrgy(ds.full_data_entry, "0004A", c.Barangay)
        Assert.Equal({c.Member}, Column(ds.full_data_entry, "name"))
        ' No member has 0009A, so GetDataBy2 with that precinct comes back empty.
        Assert.Empty(New full_data_entryTableAdapter().GetDataBy2("0009A", c.Barangay))
    End Sub

    <Fact>
    Public Sub MembersCountedPerPurok()
        Dim c = Record()
        Record(c.Barangay)
        Record(c.Barangay, "Purok 2")
        Dim ds = Loose()
        ' Two chains in Purok 1 and one in Purok 2 of the same barangay give a count of 2.
        Call New full_data_entryTableAdapter().FillBypurokSum(ds.full_data_entry, "Purok 1", c.Barangay)
        Dim row = Assert.Single(ds.full_data_entry.Rows.Cast(Of DataRow))
        Assert.Equal(2L, CLng(row("Expr1")))
    End Sub

    <Fact>
    Public Sub MembersOfAStatus()
        Dim status = Db.Token()
        ' The status is a token, so only this chain's member carries it; the second chain is
        ' "active".
        Dim c = Record(status:=status)
        Record(c.Barangay)
        Assert.Equal({c.Member}, Column(New full_data_entryTableAdapter().GetDataBy4(status), "name"))
    End Sub

    ' ---- DataTable1: member -> HHL -> PCC -> BCC

    Private Shared Sub AssertChain(table As quabeFen.DataTable1DataTable, c As Chain)
        ' The wide queries also return rows of other tests, so the member's row is picked out by
        ' name before its chain columns are compared.
        Dim row = Assert.Single(table.Rows.Cast(Of DataRow), Function(r) CStr(r("name")) = c.Member)
        ' The row holds the HHL in names, the PCC in Expr2pconames, the BCC in Expr8bccnames and
        ' the BCC's barangay in Expr10bccbarangay.
        Assert.Equal({c.Hhl, c.Pcc, c.Bcc, c.Barangay},
                     {CStr(row("names")), CStr(row("Expr2pconames")), CStr(row("Expr8bccnames")), CStr(row("Expr10bccbarangay"))})
    End Sub

    <Fact>
    Public Sub AllMembersWithTheirChain()
        Dim c = Record()
        Dim orphaned = Orphan(c.Barangay)
        Dim table = New DataTable1TableAdapter().GetData()
        AssertChain(table, c)
        ' The orphan in the same barangay stays out, since its HHL matches no hhl row.
        Assert.DoesNotContain(orphaned, Column(table, "name"))
    End Sub

    <Fact>
    Public Sub RecruitsFoundByAnyNameInTheChain()
        Dim c = Record(), other = Record()
        Dim adapter As New DataTable1TableAdapter()
        For Each name In {c.Member, c.Hhl, c.Pcc, c.Bcc}
            ' Substring(1) drops the level prefix and leaves the token, so the % wildcards find
            ' the chain through a name at any level; for c.Bcc, "b" & token becomes "%" & token &
            ' "%".
            Dim table = adapter.GetDataBy6("%" & name.Substring(1) & "%")
            AssertChain(table, c)
            ' The other chain shares no token with this one, so none of the patterns reach its
            ' member.
            Assert.DoesNotContain(other.Member, Column(table, "name"))
        Next
    End Sub

    <Fact>
    Public Sub ChainsOfABarangay()
        Dim c = Record()
        Orphan(c.Barangay)
        Record()
        Dim table As New quabeFen.DataTable1DataTable()
        Call New DataTable1TableAdapter().FillBybccbarangay(table, c.Barangay)
        AssertChain(table, c)
        ' One row only: the orphan of this barangay and the chain recorded elsewhere are both
        ' excluded.
        Assert.Equal(1, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChainsOfABcc()
        Dim c = Record()
        Record(c.Barangay)
        Dim table = New DataTable1TableAdapter().GetDataBy2(c.Bcc)
        AssertChain(table, c)
        ' Another BCC in the same barangay brings its own chain, which must not appear.
        Assert.Equal(1, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub MembersCountedPerBarangay()
        Dim c = Record()
        Record(c.Barangay)
        Orphan(c.Barangay)
        Dim ds = Loose()
        Call New DataTable1TableAdapter().FillByCountperBrgy(ds.DataTable1)
        Dim row = Assert.Single(ds.DataTable1.Rows.Cast(Of DataRow), Function(r) CStr(r("barangay")) = c.Barangay)
        ' Two complete chains in the barangay count 2, and the orphan adds nothing.
        Assert.Equal(2L, CLng(row("Expr1")))
    End Sub

    <Fact>
    Public Sub LeadersWithoutMembers()
        Dim c = Record()
        Dim lone = "h" & Db.Token()
        ' An HHL under the chain's PCC that has no member.
        Call New hhlTableAdapter().Insert(lone, c.Purok, c.Barangay, c.Pcc, "", "0919", "active", "0003A")
        Dim ds = Loose()
        Call New DataTable1TableAdapter().FillByLeadersnoMem(ds.DataTable1)
        Dim leaders = Column(ds.DataTable1, "names")
        ' The lone leader is listed exactly once, and the leader who has a member not at all.
        Assert.Single(leaders.Where(Function(n) n = lone))
        Assert.DoesNotContain(c.Hhl, leaders)
    End Sub

    <Fact>
    Public Sub ChainsOfOneHhl()
        Dim c = Record()
        Record(c.Barangay)
        Dim table = New DataTable1TableAdapter().GetDataBy(c.Hhl)
        AssertChain(table, c)
        Assert.Equal(1, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChainOfOneMember()
        Dim c = Record()
        Record(c.Barangay)
        Dim table = New DataTable1TableAdapter().GetDataBy5(c.Member)
        AssertChain(table, c)
        Assert.Equal(1, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChainsOfABarangayAndPurok()
        Dim c = Record()
        Record(c.Barangay, "Purok 2")
        ' A third chain in Purok 1 of another barangay, so the result needs both filters.
        Record(purok:="Purok 1")
        Dim table As New quabeFen.DataTable1DataTable()
        ' The arguments go barangay, then purok.
        Call New DataTable1TableAdapter().FillBypccbrgyandpurok(table, c.Barangay, "Purok 1")
        AssertChain(table, c)
        Assert.Equal(1, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChainsOfAPcc()
        Dim c = Record()
        Record(c.Barangay)
        Dim table = New DataTable1TableAdapter().GetDataBy1(c.Pcc)
        AssertChain(table, c)
        Assert.Equal(1, table.Rows.Count)
    End Sub

    ' ---- DataTable2: HHL -> PCC -> BCC

    Private Shared Function Hhls(table As DataTable) As List(Of String)
        ' Joins the HHL, PCC and BCC names with ">" so that a whole HHL chain compares as one
        ' string.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("names")) & ">" & CStr(r("Expr1pconames")) & ">" & CStr(r("Expr6bccnames"))).ToList()
    End Function

    Private Shared Function HhlChain(c As Chain) As String
        Return c.Hhl & ">" & c.Pcc & ">" & c.Bcc
    End Function

    <Fact>
    Public Sub AllHhlsWithTheirPccAndBcc()
        Dim c = Record()
        ' This HHL names a PCC token that no pco row has; its own name is "h" & barangay so the
        ' check below can find it by prefix.
        Call New hhlTableAdapter().Insert("h" & c.Barangay, "Purok 1", c.Barangay, "p" & Db.Token(), "", "", "active", "0003A")
        Dim listed = Hhls(New DataTable2TableAdapter().GetData())
        Assert.Contains(HhlChain(c), listed)
        ' An HHL whose PCC is missing is not listed.
        Assert.DoesNotContain(listed, Function(h) h.StartsWith("h" & c.Barangay))
    End Sub

    <Fact>
    Public Sub BccsWithTheirPccs()
        Dim c = Record()
        Dim lone = "b" & Db.Token()
        Call New bccTableAdapter().Insert(lone, "Purok 1", c.Barangay, "", "", "active", "0001A", "B-2", 2)
        Dim ds = Loose()
        Call New DataTable2TableAdapter().FillBybcclist(ds.DataTable2)
        ' Each row pairs a BCC's name with a PCC name, which comes in Expr1.
        Dim pairs = ds.DataTable2.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("names")) & ">" & CStr(r("Expr1"))).ToList()
        Assert.Contains(c.Bcc & ">" & c.Pcc, pairs)
        ' A BCC with no PCC under it yields no pair.
        Assert.DoesNotContain(pairs, Function(p) p.StartsWith(lone))
    End Sub

    <Fact>
    Public Sub HhlsOfABcc()
        Dim c = Record()
        Record(c.Barangay)
        ' The other chain in the same barangay has its own BCC, so only c's HHL chain comes back.
        Assert.Equal({HhlChain(c)}, Hhls(New DataTable2TableAdapter().GetDataBy1(c.Bcc)))
    End Sub

    <Fact>
    Public Sub HhlsOfABarangayAndPurok()
        Dim c = Record()
        Record(c.Barangay, "Purok 2")
        Dim table As New quabeFen.DataTable2DataTable()
        Call New DataTable2TableAdapter().FillByHHLBrgyPurok(table, c.Barangay, "Purok 1")
        Assert.Equal({HhlChain(c)}, Hhls(table))
    End Sub

    <Fact>
    Public Sub HhlsOfABarangay()
        Dim c = Record()
        Dim second = Record(c.Barangay, "Purok 2")
        Record()
        ' Both sides are sorted, so the test does not depend on the order the query returns; the
        ' chain of another barangay stays out.
        Assert.Equal({HhlChain(c), HhlChain(second)}.OrderBy(Function(h) h), Hhls(New DataTable2TableAdapter().GetDataBy4(c.Barangay)).OrderBy(Function(h) h))
    End Sub

    <Fact>
    Public Sub HhlsOfAPcc()
        Dim c = Record()
        Record(c.Barangay)
        Assert.Equal({HhlChain(c)}, Hhls(New DataTable2TableAdapter().GetDataBy(c.Pcc)))
    End Sub

    <Fact>
    Public Sub PccsOfTheirBcc()
        Dim c = Record()
        Dim lone = "p" & Db.Token()
        ' This PCC names a BCC that does not exist, and FillBypccofbcc leaves it out.
        Call New pcoTableAdapter().Insert(lone, "Purok 1", c.Barangay, "b" & Db.Token(), "", "", "active", "0002A", "P-2", 2)
        Dim ds = Loose()
        Call New DataTable2TableAdapter().FillBypccofbcc(ds.DataTable2)
        Dim pairs = ds.DataTable2.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Expr1pconames")) & ">" & CStr(r("Expr6bccnames"))).ToList()
        Assert.Contains(c.Pcc & ">" & c.Bcc, pairs)
        Assert.DoesNotContain(pairs, Function(p) p.StartsWith(lone))
    End Sub

    ' ---- DataTable3, DataTable6, NotRecruited

    <Fact>
    Public Sub AllChainsWithTheMasterlist()
        Dim c = Record()
        Dim orphaned = Orphan(c.Barangay)
        Dim table As New quabeFen.DataTable3DataTable()
        Call New DataTable3TableAdapter().Fillbyallwithmasterlist(table)
        ' Single fails if the member appears any number of times other than once.
        Dim row = table.Single(Function(r) r.name = c.Member)
        Assert.Equal({c.Hhl, c.Pcc, c.Bcc}, {row.names, row.Expr2pconames, row.Expr8bccnames})
        Assert.DoesNotContain(table, Function(r) r.name = orphaned)
    End Sub

    <Fact>
    Public Sub BccRecordedForAPcc()
        Dim c = Record()
        Dim pccId = Id(New pcoTableAdapter().GetData(), "names", c.Pcc)
        ' bccofpcc ties a BCC name to a PCC through pccidno; this row points at the recorded PCC's
        ' id.
        Db.Exec("INSERT INTO bccofpcc (bccname, bccbrgy, bccpurok, pccidno) VALUES (@p0, @p1, 'Purok 1', @p2)", c.Bcc, c.Barangay, pccId)
        ' This row shares the barangay but points at pccidno -1, which no recorded PCC holds; the
        ' Single below shows only the linked row comes back.
        Db.Exec("INSERT INTO bccofpcc (bccname, bccbrgy, bccpurok, pccidno) VALUES (@p0, @p1, 'Purok 1', -1)", c.Bcc & "x", c.Barangay)
        Dim table = New DataTable6TableAdapter().GetData()
        Dim row = table.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("bccbrgy")) = c.Barangay)
        ' The joined row carries the PCC's name in names and the BCC's in bccname.
        Assert.Equal({c.Pcc, c.Bcc}, {CStr(row("names")), CStr(row("bccname"))})
    End Sub

    <Fact>
    Public Sub VotersInNoGroup()
        Dim c = Record()
        Dim free = Db.Token()
        Db.AddVoter(free, c.Barangay)
        ' Masterlist entries named after each member of the chain.
        For Each name In {c.Member, c.Hhl, c.Pcc, c.Bcc}
            Db.AddVoter(name, c.Barangay)
        Next
        Dim table As New quabeFen.NotRecruitedDataTable()
        Call New NotRecruitedTableAdapter().FillbyNotRecruited(table)
        ' Only the free voter counts as not recruited; a masterlist voter named like any member,
        ' HHL, PCC or BCC is left out.
        Assert.Equal({free}, table.Where(Function(r) r.barangay = c.Barangay).Select(Function(r) r.name))
    End Sub

    ' ---- pccdetails and hlldetails: leaders found in the masterlist

    <Fact>
    Public Sub PccDetails()
        Dim c = Record()
        Db.AddVoter(c.Pcc, c.Barangay, birthday:="1975-05-05")
        ' The PCC is matched to its masterlist entry by name; cardno P-1 and status come from the
        ' pco row.
        Dim row = New pccdetailsTableAdapter().GetData().Single(Function(r) r.cardno = "P-1" AndAlso r.status = "active" AndAlso CStr(r("names")) = c.Pcc)
        ' The birthday comes from the masterlist entry, which differs from the member's.
        Assert.Equal("1975-05-05", CStr(row("birthday")))
        ' A BCC's name does not turn up among the PCC details.
        Assert.DoesNotContain(New pccdetailsTableAdapter().GetData(), Function(r) CStr(r("names")) = c.Bcc)
    End Sub

    <Fact>
    Public Sub PccsOfAPrecinctInABarangay()
        Dim c = Record()
        Record(c.Barangay & "x")
        Dim ds = Loose()
        ' 0002A is the PCC precinct Record gives; the chain in barangay & "x" shares it and is
        ' excluded by barangay.
        Call New pccdetailsTableAdapter().FillByprecintBrgy(ds.pccdetails, "0002A", c.Barangay)
        Assert.Equal({c.Pcc}, Column(ds.pccdetails, "names"))
    End Sub

    <Fact>
    Public Sub PccsOfAStatus()
        Dim status = Db.Token()
        ' Only c carries the token status, while other is "active".
        Dim c = Record(status:=status), other = Record()
        ' Both PCCs get masterlist entries, so the status alone decides which one is returned.
        Db.AddVoter(c.Pcc, c.Barangay)
        Db.AddVoter(other.Pcc, other.Barangay)
        Assert.Equal({c.Pcc}, Column(New pccdetailsTableAdapter().GetDataBy1(status), "names"))
    End Sub

    <Fact>
    Public Sub HhlDetails()
        Dim c = Record()
        Db.AddVoter(c.Hhl, c.Barangay, birthday:="1976-06-06")
        Dim row = New hlldetailsTableAdapter().GetData().Single(Function(r) CStr(r("names")) = c.Hhl)
        Assert.Equal("1976-06-06", CStr(row("birthday")))
        ' hhl rows are inserted without a card number, so cardno is null in the HHL details.
        Assert.True(row.IscardnoNull())
        Assert.DoesNotContain(New hlldetailsTableAdapter().GetData(), Function(r) CStr(r("names")) = c.Pcc)
    End Sub

    <Fact>
    Public Sub HhlsOfAPrecinctInABarangay()
        Dim c = Record()
        Record(c.Barangay & "x")
        Dim ds = Loose()
        ' 0003A is the HHL precinct Record gives; the other barangay's HHL shares it.
        Call New hlldetailsTableAdapter().FillByprecintBrgy(ds.hlldetails, "0003A", c.Barangay)
        Assert.Equal({c.Hhl}, Column(ds.hlldetails, "names"))
    End Sub

    <Fact>
    Public Sub HhlsOfAStatus()
        Dim status = Db.Token()
        Dim c = Record(status:=status), other = Record()
        Db.AddVoter(c.Hhl, c.Barangay)
        Db.AddVoter(other.Hhl, other.Barangay)
        Assert.Equal({c.Hhl}, Column(New hlldetailsTableAdapter().GetDataBy1(status), "names"))
    End Sub

    ' ---- ID cards: in each barangay a card not printed yet (''), a printed one ('Y'), and one of another barangay,
    ' each of the BCC, PCC, HHL or member of a chain recorded in that barangay

    Private Shared Function Cards(idColumn As String, ownerId As Func(Of Chain, Integer)) As String
        ' Records three chains and gives each a card in idcardrecor, tied through idColumn to the
        ' owner's id; returns the fresh barangay that two of the chains share.
        Dim barangay = Db.Token()
        ' Each tuple is the card prefix, the barangay of the owner's chain and the printed flag:
        ' "" for not printed, "Y" for printed.
        For Each card In {("N", barangay, ""), ("Y", barangay, "Y"), ("X", barangay & "x", "")}
            ' A card number is the prefix followed by the barangay, so even the card of barangay &
            ' "x" ends with barangay; only the queries' barangay filters set it apart.
            Db.Exec("INSERT INTO idcardrecor (cardno, " & idColumn & ", printed) VALUES (@p0, @p1, @p2)", card.Item1 & barangay, ownerId(Record(card.Item2)), card.Item3)
        Next
        Return barangay
    End Function

    Private Shared Function Bcc(c As Chain) As Integer
        ' Bcc, Pcc, Hhl and Member each find one level's recorded row by its unique name and
        ' return its id for the card.
        Return Id(New bccTableAdapter().GetData(), "names", c.Bcc)
    End Function

    Private Shared Function Pcc(c As Chain) As Integer
        Return Id(New pcoTableAdapter().GetData(), "names", c.Pcc)
    End Function

    Private Shared Function Hhl(c As Chain) As Integer
        Return Id(New hhlTableAdapter().GetData(), "names", c.Hhl)
    End Function

    Private Shared Function Member(c As Chain) As Integer
        ' Members are looked up among the rows GetDataBy1 returns for the chain's barangay.
        Return Id(New full_data_entryTableAdapter().GetDataBy1(c.Barangay), "name", c.Member)
    End Function

    Private Shared Sub AssertCards(Of TRow As DataRow)(table As DataTable, barangay As String, ParamArray expected As String())
        ' Cards of other tests are dropped by the barangay suffix, which all three cards from
        ' Cards share.
        Dim mine = table.Rows.Cast(Of DataRow).Where(Function(r) CStr(r("cardno")).EndsWith(barangay)).ToList()
        ' Both lists are sorted, so only which cards come back counts, not their order.
        Assert.Equal(expected.Select(Function(k) k & barangay).OrderBy(Function(k) k), mine.Select(Function(r) CStr(r("cardno"))).OrderBy(Function(k) k))
        ' Each card must come back as the typed row class of its table.
        Assert.All(mine, Sub(r) Assert.IsType(Of TRow)(r))
    End Sub

    <Fact>
    Public Sub AllBccCards()
        Dim barangay = Cards("bccidno", AddressOf Bcc)
        Dim table As New quabeFen.BCCcardDataTable()
        Call New BCCcardTableAdapter().FillBccCard(table)
        ' FillBccCard has no filter, so even the card of the other barangay is listed.
        AssertCards(Of quabeFen.BCCcardRow)(table, barangay, "N", "Y", "X")
    End Sub

    <Fact>
    Public Sub BccCardsOfABarangay()
        Dim barangay = Cards("bccidno", AddressOf Bcc)
        ' GetDataBy with the barangay leaves out the other barangay's card.
        AssertCards(Of quabeFen.BCCcardRow)(New BCCcardTableAdapter().GetDataBy(barangay), barangay, "N", "Y")
    End Sub

    <Fact>
    Public Sub BccCardsNotPrinted()
        Dim barangay = Cards("bccidno", AddressOf Bcc)
        ' GetDataBy1 keeps only the barangay's unprinted card.
        AssertCards(Of quabeFen.BCCcardRow)(New BCCcardTableAdapter().GetDataBy1(barangay), barangay, "N")
    End Sub

    <Fact>
    Public Sub BccCardsPrinted()
        Dim barangay = Cards("bccidno", AddressOf Bcc)
        Dim table As New quabeFen.BCCcardDataTable()
        ' FillByBrgyPrinted keeps only the card marked "Y".
        Call New BCCcardTableAdapter().FillByBrgyPrinted(table, barangay)
        AssertCards(Of quabeFen.BCCcardRow)(table, barangay, "Y")
    End Sub

    <Fact>
    Public Sub AllPccCards()
        Dim barangay = Cards("pccidno", AddressOf Pcc)
        ' GetData lists all three cards.
        AssertCards(Of quabeFen.PCCcardRow)(New PCCcardTableAdapter().GetData(), barangay, "N", "Y", "X")
    End Sub

    <Fact>
    Public Sub PccCardsOfABarangay()
        Dim barangay = Cards("pccidno", AddressOf Pcc)
        Dim table As New quabeFen.PCCcardDataTable()
        ' FillByBarangay drops the card of barangay & "x".
        Call New PCCcardTableAdapter().FillByBarangay(table, barangay)
        AssertCards(Of quabeFen.PCCcardRow)(table, barangay, "N", "Y")
    End Sub

    <Fact>
    Public Sub PccCardsNotPrinted()
        Dim barangay = Cards("pccidno", AddressOf Pcc)
        Dim table As New quabeFen.PCCcardDataTable()
        Call New PCCcardTableAdapter().FillByBrgyNotPrinted(table, barangay)
        AssertCards(Of quabeFen.PCCcardRow)(table, barangay, "N")
    End Sub

    <Fact>
    Public Sub PccCardsPrinted()
        Dim barangay = Cards("pccidno", AddressOf Pcc)
        ' GetDataBy2 returns only the printed card.
        AssertCards(Of quabeFen.PCCcardRow)(New PCCcardTableAdapter().GetDataBy2(barangay), barangay, "Y")
    End Sub

    <Fact>
    Public Sub AllHhlCards()
        Dim barangay = Cards("hhlidno", AddressOf Hhl)
        Dim table As New quabeFen.HHLcardDataTable()
        Call New HHLcardTableAdapter().FillHHLcard(table)
        ' FillHHLcard has no filter, so all three cards come back.
        AssertCards(Of quabeFen.HHLcardRow)(table, barangay, "N", "Y", "X")
    End Sub

    <Fact>
    Public Sub HhlCardsOfABarangay()
        Dim barangay = Cards("hhlidno", AddressOf Hhl)
        AssertCards(Of quabeFen.HHLcardRow)(New HHLcardTableAdapter().GetDataBy(barangay), barangay, "N", "Y")
    End Sub

    <Fact>
    Public Sub HhlCardsNotPrinted()
        Dim barangay = Cards("hhlidno", AddressOf Hhl)
        ' GetDataBy1 returns only the card whose printed flag is "".
        AssertCards(Of quabeFen.HHLcardRow)(New HHLcardTableAdapter().GetDataBy1(barangay), barangay, "N")
    End Sub

    <Fact>
    Public Sub HhlCardsPrinted()
        Dim barangay = Cards("hhlidno", AddressOf Hhl)
        Dim table As New quabeFen.HHLcardDataTable()
        Call New HHLcardTableAdapter().FillByBrgyPrinted(table, barangay)
        AssertCards(Of quabeFen.HHLcardRow)(table, barangay, "Y")
    End Sub

    <Fact>
    Public Sub AllMemberCards()
        Dim barangay = Cards("memidno", AddressOf Member)
        ' Member cards work the same way, through memidno and the members' ids.
        AssertCards(Of quabeFen.MEMcardRow)(New MEMcardTableAdapter().GetData(), barangay, "N", "Y", "X")
    End Sub

    <Fact>
    Public Sub MemberCardsOfABarangay()
        Dim barangay = Cards("memidno", AddressOf Member)
        Dim table As New quabeFen.MEMcardDataTable()
        Call New MEMcardTableAdapter().FillByBarangay(table, barangay)
        AssertCards(Of quabeFen.MEMcardRow)(table, barangay, "N", "Y")
    End Sub

    <Fact>
    Public Sub MemberCardsNotPrinted()
        Dim barangay = Cards("memidno", AddressOf Member)
        Dim table As New quabeFen.MEMcardDataTable()
        ' FillByBrgyNotPrinted keeps only the unprinted member card of the barangay.
        Call New MEMcardTableAdapter().FillByBrgyNotPrinted(table, barangay)
        AssertCards(Of quabeFen.MEMcardRow)(table, barangay, "N")
    End Sub

    <Fact>
    Public Sub MemberCardsPrinted()
        Dim barangay = Cards("memidno", AddressOf Member)
        ' GetDataBy2 returns only the printed member card.
        AssertCards(Of quabeFen.MEMcardRow)(New MEMcardTableAdapter().GetDataBy2(barangay), barangay, "Y")
    End Sub

End Class
