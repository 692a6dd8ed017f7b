Imports Npgsql

' The seeded database that the site and the data layer share.
Public Module Database

    ' Drops every table and loads the seed again.
    Public Sub LoadSeed()
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database.sql")))
    End Sub

    Public Sub Execute(ByVal SQL As String)
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString), command As New NpgsqlCommand(SQL, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(ByVal SQL As String) As DataTable
        Dim dt As New DataTable()
        Using adapter As New NpgsqlDataAdapter(SQL, ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            adapter.Fill(dt)
        End Using
        Return dt
    End Function

End Module
