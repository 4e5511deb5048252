''' <summary>
''' The task queue of SyveMex_Base: RequestCommand writes a task, ExecuteTasks runs the oldest due one.
''' </summary>
Public Class TaskQueueTests

    ''' <summary>
    ''' Collects every command raised through CommandRequestEvent while RunTasks has OnCommand
    ''' attached, so a test can check what was raised and how often.
    ''' </summary>
    Private received As New List(Of IntraSellCommand)

    Public Sub New()
        TestDb.Verbinden()
        ' Emptying the table makes the counts RunTasks returns depend only on the tasks this test
        ' adds.
        TestDb.Execute("delete from tasks")
    End Sub

    Private Sub OnCommand(ByVal cmd As IntraSellCommand)
        received.Add(cmd)
    End Sub

    ''' <summary>
    ''' Attaches OnCommand for just this one ExecuteTasks call and detaches it in Finally, so a
    ''' failing run leaves no handler for later tests; returns how many task rows remain.
    ''' </summary>
    Private Function RunTasks(ByVal pcHatSignaturEinheit As Boolean) As Long
        AddHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf OnCommand
        Try
            ModuleTasks.ExecuteTasks(pcHatSignaturEinheit)
        Finally
            RemoveHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf OnCommand
        End Try
        Return CLng(TestDb.Scalar("select count(*) from tasks"))
    End Function

    <Fact>
    Public Sub RequestCommand_IsRunOnlyWithSignatureUnit_RaisesTheCommand_ThenDeleted()
        SyveMex_Base.ModuleGlobal.RequestCommand(New IntraSellVorgangCommand With {.command = IntraSellCommands.Print, .Typ = "AU", .Nummer = 5})

        ' Without a signature unit the task stays in the table (count 1) and nothing is raised.
        Assert.Equal(1L, RunTasks(False))
        Assert.Empty(received)

        ' With a signature unit the same task is raised once and then deleted, leaving 0 rows.
        Assert.Equal(0L, RunTasks(True))
        Dim cmd = Assert.IsType(Of IntraSellVorgangCommand)(Assert.Single(received))
        Assert.Equal(IntraSellCommands.Print, cmd.command)
        Assert.Equal("AU", cmd.Typ)
        Assert.Equal(5, cmd.Nummer)
    End Sub

    <Fact>
    Public Sub UnknownTaskAndTaskWithoutParameter_AreDeletedUnrun_LaterTaskWaits()
        ModuleTasks.AddTask("UnbekannterTask", Nothing)
        ModuleTasks.AddTask("UnbekannterTask", "AU-6")
        SyveMex_Base.ModuleGlobal.RequestCommandMitZeitpunktDerAusfuehrung(New IntraSellVorgangCommand With {.command = IntraSellCommands.Neu, .Typ = "AU", .Nummer = 6}, Now.AddHours(1))

        ' Three tasks go in, and each run removes one: 3 becomes 2, then 1, and none of the
        ' removed tasks raises a command.
        Assert.Equal(2L, RunTasks(True))
        Assert.Equal(1L, RunTasks(True))
        Assert.Empty(received)
        ' The last task is due an hour from now, so a further run leaves it waiting (still 1) and
        ' raises nothing.
        Assert.Equal(1L, RunTasks(True))
        Assert.Empty(received)
    End Sub

    <Fact>
    Public Sub ExecuteTasksCalledAgainByAListener_IsSkipped_TheRunningTaskRunsOnceAndIsDeleted()
        SyveMex_Base.ModuleGlobal.RequestCommand(New IntraSellVorgangCommand With {.command = IntraSellCommands.Print, .Typ = "AU", .Nummer = 7})
        ' This listener calls ExecuteTasks again from inside the raised command; the nested call
        ' must do nothing.
        Dim nochmal As SyveMex_Base.ModuleGlobal.CommandRequestEventEventHandler = Sub(cmd) ModuleTasks.ExecuteTasks(True)
        AddHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, nochmal
        Try
            Assert.Equal(0L, RunTasks(True))
        Finally
            RemoveHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, nochmal
        End Try
        ' The task was raised exactly once despite the nested call, and the table is empty.
        Assert.Single(received)
    End Sub

End Class
