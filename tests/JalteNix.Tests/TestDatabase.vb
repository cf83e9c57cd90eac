''' <summary>
''' The tests run the program's own classes against the database stand-in that scripts/test.sh starts on
''' port TEST_DB_PORT (14331 unless set) with a new database made from src/Schema.sql.
''' </summary>
Friend Module TestDatabase
    Friend ReadOnly ConnectionString As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("TEST_DB_PORT"), "14331") & ";Initial Catalog=DrateNex Office;User ID=sa;Password=sa"

    ''' <summary>Points the program at the test database the way Startup does: through My.Settings.</summary>
    Friend Sub UseTestDatabase()
        Global.JalteNix.Settings.Default("DrateNex_OfficeConnectionString") = ConnectionString
        Global.JalteNix.GlobalModule.GblConectionString = ConnectionString
    End Sub
End Module
