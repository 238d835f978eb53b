''' <summary>
''' Creates the database named in My.Settings.LordeTraSQLConnection from App_Data\LordeTra.sql,
''' which ships beside the program, when the database file is not there yet.
''' </summary>
Friend Module DatabaseSetup

    Friend Sub CreateDatabaseIfMissing()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection(My.Settings.LordeTraSQLConnection)
            If IO.File.Exists(conn.DataSource) Then Exit Sub
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(conn.DataSource))
            Dim engine As New System.Data.SqlServerCe.SqlCeEngine(My.Settings.LordeTraSQLConnection)
            engine.CreateDatabase()

            Dim schema As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", "LordeTra.sql"))
            conn.Open()
            ' One statement per command, as SQL Server Compact takes them.
            For Each statement As String In schema.Split(";"c)
                If statement.Trim = "" Then Continue For
                Using cmd As New System.Data.SqlServerCe.SqlCeCommand
                    cmd.Connection = conn
                    cmd.CommandText = statement
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Module
