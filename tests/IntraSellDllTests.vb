Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>
''' The shared data, settings, log and message helpers of IntraSell_DLL.
''' </summary>
Public Class IntraSellDllTests

    Private Class TestLogger
        Implements InterfaceLogger
        Public Lines As New List(Of String)
        Public Sub WriteLine(ByVal s As String) Implements InterfaceLogger.WriteLine
            ' WriteLine may be called from more than one thread, so each add takes the list's
            ' lock; the test reads Lines only after HandleAppError has returned.
            SyncLock Lines
                Lines.Add(s)
            End SyncLock
        End Sub
    End Class

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own
    ''' IntraSellConn, set up on the test database by the constructor before the test runs.
    ''' </summary>
    Private ReadOnly intrasell As New IntraSellConn

    Public Sub New()
        intrasell.Init(TestDb.ConnectionString)
    End Sub

    <Fact>
    Public Sub FirstRow_NothingWithoutRow_CommandWithoutConnectionUsesCurrentDB()
        ' The earlier row is deleted first, so a row left by an aborted run cannot collide with
        ' the fixed Id or the name.
        TestDb.Execute("delete from ofvars where Name = 'DLLTEST_FIRSTROW'")
        TestDb.Execute("insert into ofvars (Id, Name, Wert) values (987601, 'DLLTEST_FIRSTROW', 'eins')")

        ' The command gets no connection of its own; the test expects FirstRow to run it on the
        ' shared connection and return the first column of the first row.
        Dim cmd As New MySqlCommand("select Wert from ofvars where Name = @Name")
        cmd.Parameters.AddWithValue("Name", "DLLTEST_FIRSTROW")
        Assert.Equal("eins", FirstRow(cmd))

        ' A query that finds no row gives Nothing, not an exception and not an empty string.
        Assert.Null(FirstRow("select Wert from ofvars where Name = 'DLLTEST_NO_SUCH_VAR'"))
    End Sub

    <Fact>
    Public Sub BracketSql_ReadsHyphenatedTable_ReaderDoesNotBlockCurrentDB()
        TestDb.Execute("delete from `grartikel-vkpreisperselection` where ArtNr = 987611")
        TestDb.Execute("insert into `grartikel-vkpreisperselection` (ArtNr, vkpreis, PreislisteName) values (987611, 7, 'DllTest')")

        ' Square brackets quote the hyphenated table name, which plain MySQL would read as a
        ' subtraction; OpenRecordset is expected to accept this form.
        Dim rs As MySqlDataReader = ModuleCommons.OpenRecordset("select [vkpreis] from [grartikel-vkpreisperselection] where ArtNr = 987611")
        Try
            Assert.True(rs.Read())
            Assert.Equal(7.0, CDbl(rs(0)))
            ' The reader has its own connection, so the shared one still takes commands.
            Assert.Equal("DllTest", FirstRow("select PreislisteName from [grartikel-vkpreisperselection] where ArtNr = 987611"))
        Finally
            ' The reader is closed in Finally, so its connection is released even when an
            ' assertion fails.
            rs.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NextId_MaxPlusOne_OneWhenNoRow()
        TestDb.Execute("delete from ofvars where Name like 'DLLTEST_NEXTID%'")
        TestDb.Execute("insert into ofvars (Id, Name, Wert) values (987621, 'DLLTEST_NEXTID_A', 'a'), (987625, 'DLLTEST_NEXTID_B', 'b')")

        ' The matching Ids are 987621 and 987625, so the next Id is 987625 + 1 = 987626.
        Assert.Equal(987626, intrasell.vars.NextId("ofvars", "Id", "Name like 'DLLTEST_NEXTID%'", True))
        ' No row matches the filter, so the maximum is missing and NextId starts at 1.
        Assert.Equal(1, NextId("ofvars", "Id", "Name = 'DLLTEST_NO_SUCH_VAR'", True))
    End Sub

    <Fact>
    Public Sub Vars_SetBoolReadBack_DefaultWhenAbsent_ClosedConnectionOpened()
        TestDb.Execute("delete from ofvars where Name = 'DLLTEST_BOOL'")

        Dim conn As MySqlConnection = NewMySQLConn(TestDb.ConnectionString)
        Try
            ' The first write uses the given connection and the second uses the shared one; both
            ' must reach the same row.
            SetVarValueBool("DLLTEST_BOOL", True, conn)
            Assert.True(VarValue_DefaultBool("DLLTEST_BOOL", False))
            SetVarValueBool("DLLTEST_BOOL", False)
            Assert.Equal("False", VarValue_Default("DLLTEST_BOOL", "True", conn))
        Finally
            conn.Close()
        End Try
        ' Two writes under one name leave a single row, so a set updates the existing row instead
        ' of adding one.
        Assert.Equal(1L, TestDb.Scalar("select count(*) from ofvars where Name = 'DLLTEST_BOOL'"))

        ' The default comes back unchanged as a string when the name has no row.
        Assert.Equal("1.995", VarValue_Default("DLLTEST_NO_SUCH_VAR", "1.995"))
        Assert.True(VarValue_DefaultBool("DLLTEST_NO_SUCH_VAR", True))
    End Sub

    <Fact>
    Public Sub HandleAppError_DoesNotThrow_ReachesLogWindow()
        Dim logger As New TestLogger
        ModuleLog.LogWindow = logger
        Try
            ' The exception is logged, not rethrown, and the log line is formed as context, colon,
            ' space, message.
            HandleAppError(New InvalidOperationException("DllTest failure"), "DllTestContext", True)
        Finally
            ' LogWindow is shared by the whole module, so it is reset in Finally; later tests
            ' would otherwise write into this logger.
            ModuleLog.LogWindow = Nothing
        End Try

        Assert.Contains(logger.Lines, Function(l) l.Contains("DllTestContext: DllTest failure"))
    End Sub

    <Fact>
    Public Sub GetPreis_PriceListRowWins_ElseArticlePrice()
        TestDb.Execute("delete from `grartikel-vkpreisperselection` where ArtNr = 987631")
        TestDb.Execute("delete from grArtikel where ArtNr = 987631")
        TestDb.Execute("insert into grArtikel (ArtNr, Bezeichnung, PreisATS, MWST) values (987631, 'DllTest Preis', 10, 20)")

        ' Without a price-list row the article's PreisATS of 10 is the price.
        Assert.Equal(10.0, intrasell.preise.GetPreis(-1, 987631, 1, "Zustellung", Nothing))

        TestDb.Execute("insert into `grartikel-vkpreisperselection` (ArtNr, vkpreis, PreislisteName) values (987631, 5, 'Zustellung')")
        ' Once a row for the price list named by the fourth argument exists, its vkpreis of 5 wins
        ' over PreisATS.
        Assert.Equal(5.0, intrasell.preise.GetPreis(-1, 987631, 1, "Zustellung", Nothing))
    End Sub

End Class
