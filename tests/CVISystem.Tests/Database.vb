' The MariaDB that db/start runs on 127.0.0.1. Every test class that reaches it is in the collection
' "database", whose fixture first checks that the connection string in effect names 127.0.0.1.
<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseCheck)
End Class

Public Class DatabaseCheck
    Public Sub New()
        Dim settings = GetType(quabeFen).Assembly.GetType("CVI_System.My.MySettings")
        Dim current = settings.GetProperty("Default").GetValue(Nothing)
        Dim text = CStr(settings.GetProperty("caragavotersdbConnectionString").GetValue(current))
        Dim builder As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder(text)
        If builder.Server <> "127.0.0.1" Then
            Throw New InvalidOperationException("The connection string in effect does not name 127.0.0.1: " & builder.Server)
        End If
        Db.ConnectionString = text
    End Sub
End Class

Public Module Db
    Public Property ConnectionString As String

    ' A value no other test or run has used, so that each test sees only its own rows.
    Public Function Token() As String
        Return "t" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ' Runs parameterised SQL (@p0, @p1, ...) and returns the rows it changed.
    Public Function Exec(sql As String, ParamArray values As Object()) As Integer
        Using connection As New MySql.Data.MySqlClient.MySqlConnection(ConnectionString)
            connection.Open()
            Using command As New MySql.Data.MySqlClient.MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ' A full_data (masterlist) voter, which has no insert command of its own.
    Public Sub AddVoter(name As String, barangay As String, Optional address As String = "Purok 1",
                        Optional precinct As String = "0001A", Optional birthday As String = "1990-01-02")
        Exec("INSERT INTO full_data (number, name, address, birthday, Gender, precinct_number, barangay, municipality, province, legend, d_) " &
             "VALUES (1, @p0, @p1, @p2, 'F', @p3, @p4, 'Butuan', 'Agusan', '', '')", name, address, birthday, precinct, barangay)
    End Sub
End Module
