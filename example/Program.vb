' The library's start, used as its front end would: records a BCC, a PCC under that BCC, a household
' leader (HHL) under that PCC and a member under that HHL, all of one barangay, through the adapters'
' Insert methods; then prints that barangay's member -> HHL -> PCC -> BCC rows, read back from the database.
Module Program

    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: dotnet run --project example -- BARANGAY")
            Return 1
        End If
        Dim setting = ConfigurationManager.ConnectionStrings("CVI_System.My.MySettings.caragavotersdbConnectionString")
        If setting Is Nothing OrElse New MySqlConnectionStringBuilder(setting.ConnectionString).Server <> "127.0.0.1" Then
            Console.WriteLine("example.dll.config must point the connection string at 127.0.0.1")
            Return 2
        End If

        Dim barangay = args(0)
        Dim stamp = DateTime.Now.ToString("HHmmss")
        Dim bcc = "BCC " & stamp, pcc = "PCC " & stamp, hhl = "HHL " & stamp, member = "Member " & stamp
        Call New bccTableAdapter().Insert(bcc, "Purok 1", barangay, "", "", "active", "0001A", "B-" & stamp, 1)
        Call New pcoTableAdapter().Insert(pcc, "Purok 1", barangay, bcc, "", "", "active", "0001A", "P-" & stamp, 1)
        Call New hhlTableAdapter().Insert(hhl, "Purok 1", barangay, pcc, "", "", "active", "0001A")
        Call New full_data_entryTableAdapter().Insert(1, member, "Purok 1", "1980-01-01", "F", "0001A", barangay, "", "", "active", hhl, Nothing)

        Dim chains As New quabeFen.DataTable1DataTable()
        Call New DataTable1TableAdapter().FillBybccbarangay(chains, barangay)
        Console.WriteLine($"Recruited in {barangay}: {chains.Rows.Count}")
        For Each row As DataRow In chains.Rows
            Console.WriteLine($"{row("name")} -> {row("names")} -> {row("Expr2pconames")} -> {row("Expr8bccnames")}")
        Next
        Return 0
    End Function

End Module
