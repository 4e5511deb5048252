' diese Tasks können dann im Client von den TasksListeners gefangen werden und dann ausgeführt werden.
'   Bei mehreren Clients am Netz, welches Tool hat den Task ausgeführt? -> der erste der den Task erhält


Imports System.Net
Imports IntraSell_DLL
Imports MySql.Data.MySqlClient
Imports System.Threading.Tasks
Imports SyveMex_Base.ModuleGlobal

''' <summary>
''' Uses the tasks table as a queue. Each ExecuteTasks call runs at most one task.
''' </summary>
Public Module ModuleTasks
    Public VorgangAbschliessenBar As String = "VorgangAbschliessenBar"

    Private EXECUTION_IN_PROCESS As String
    Private conn As MySqlConnection

    Public RequestCommand As String = "RequestCommand"

    Private IsSingleClientInstallation As Boolean = True
    ''' <summary>
    ''' In single-client mode the flag lives only in memory. Otherwise it is read from a database
    ''' variable per host on every access. The setter always updates the in-memory copy too.
    ''' </summary>
    Private Property ExecutionInProcessProperty As Boolean
        Get
            If IsSingleClientInstallation Then
                Return _ExecutionInProcess
            End If

            Return VarValue_Default(EXECUTION_IN_PROCESS, False, conn)
        End Get
        Set(value As Boolean)
            _ExecutionInProcess = value

            If Not IsSingleClientInstallation Then
                SetVarValueBool(EXECUTION_IN_PROCESS, value, conn)
            End If

        End Set
    End Property


    Private _ExecutionInProcess As Boolean = False
    ''' <summary>
    ''' Clears this host's flag at startup, so a True left by an interrupted run cannot block
    ''' execution. The flag key includes the host name, so it only guards runs on the same PC.
    ''' </summary>
    Sub New()
        Try
            conn = NewMySQLConn(CurrentDB.ConnectionString)
            EXECUTION_IN_PROCESS = "EXECUTION_IN_PROCESS_" + Dns.GetHostName

            SetVarValueBool(EXECUTION_IN_PROCESS, False, conn)
            IsSingleClientInstallation = VarValue_DefaultBool("SINGLE_CLIENT_INSTALLATION", True)
        Catch ex As Exception
            HandleAppError(ex, "ModuleTasks.New", True)
        End Try
    End Sub

    Public Sub ExecuteTasks(PcHatSignaturEinheit As Boolean)
        Dim alreadyRunning As Boolean = False
        Try
            Try
                ' Skips the run if this host is already executing.
                If ExecutionInProcessProperty = True Then
                    'evtl. wird die Execute öfters vom Listener-> ist aber sehr wahrscheinlich das gleiche Ereignis, das trifft auf alle Listener zu
                    WriteLog("ExecuteTasks bereits in Arbeit")
                    alreadyRunning = True
                    Exit Sub
                End If

                ' PCs without a signature unit never execute tasks.
                If PcHatSignaturEinheit = False Then
                    If ExecutionInProcessProperty = True Then
                        ExecutionInProcessProperty = False
                    End If

                    Exit Sub
                End If

                ' All due rows are loaded, but only the lowest Id runs. The rest wait for later
                ' calls.
                Dim cmdTask As New MySqlCommand("SELECT Id, `Task`, `Parameter` from tasks 
                                          WHERE EarliestTimeToRun is null or EarliestTimeToRun<=CURRENT_TIMESTAMP 
                                          ORDER BY Id")
                cmdTask.Connection = conn

                Dim tasks As DataTable = OpenRecordsetInMemory(cmdTask)

                Dim executedTaskID = 0

                If tasks.Rows.Count > 0 Then
                    Dim oneTask = tasks.Rows(0)

                    ' A NULL Task or Parameter is read as an empty string, so the row is still
                    ' handled and deleted.
                    Dim ID As Integer = oneTask("ID")
                    Dim task As String = oneTask("Task").ToString()
                    Dim parameters As String = oneTask("Parameter").ToString()

                    ExecutionInProcessProperty = True

                    WriteLog("Execute task: " + task + " mit " + parameters)

                    Try

                        'Fehler wird geworfen, wenn etwas nicht funzt 
                        executedTaskID = ExecuteTask(ID, task, parameters)

                    Catch exTask As Exception
                        WriteLog("Fehler in ExecuteTask (Single Task): " + exTask.Message)
                        WriteLog(exTask.StackTrace)
                        ' A task that throws is still deleted, so it is not retried.
                        executedTaskID = ID
                    End Try

                    DeleteTask(executedTaskID, conn)

                End If

                ExecutionInProcessProperty = False

            Catch ex As Exception
                WriteLog("Fehler in ExecuteTasks: " + ex.Message)
                WriteLog(ex.StackTrace)
            End Try

        Finally
            If conn IsNot Nothing AndAlso Not alreadyRunning Then
                conn.Close()
            End If

            ' Finally runs on every exit. The flag is cleared unless another run on this host
            ' already held it.
            If Not alreadyRunning Then ExecutionInProcessProperty = False

        End Try
    End Sub

    Public Sub DeleteTask(executedTaskID As Integer, conn As MySqlConnection)
        ' IDs of zero or less mean there is nothing to delete.
        If executedTaskID > 0 Then
            WriteDebug("Delete task " & executedTaskID)
            Dim cmd As New MySqlCommand("delete from tasks where ID = @Id")
            cmd.Connection = conn
            cmd.Parameters.AddWithValue("Id", executedTaskID)
            cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Auszuführende Task
    ''' </summary>
    ''' <returns>Rückgabe: executedTaskID -> in Task geht irgendetwas schief, z.B DB-Fehler: er wird danach gelöscht -> sollte nicht gelöscht werden -> error nicht gesetzt</returns>
    Private Function ExecuteTask(ID As Integer, task As String, parameters As String) As Integer
        If task = VorgangAbschliessenBar Then
            ' The format is "Typ-Nummer". For example, "AU-42" gives Typ "AU" and Nummer 42. Only
            ' the first two parts are used. A non-numeric second part throws. Parameters without
            ' "-" fall through and are deleted without action.
            If parameters.Contains("-") Then
                Dim vorgangTyp = parameters.Split("-")(0)
                Dim NUMMER As Integer = parameters.Split("-")(1)

                Dim abschliessen As New IntraSellVorgangCommand
                abschliessen.command = IntraSellCommands.Abschliessen
                abschliessen.Typ = vorgangTyp
                abschliessen.Nummer = NUMMER

                RequestCommandDirekt(abschliessen)

                Return ID
            End If
        ElseIf task = RequestCommand Then
            ' Errors inside command handlers are caught in RequestCommandDirekt, so they do not
            ' reach the task's Catch.
            Dim cmd = CommandSerializer.Deserialize(parameters)

            RequestCommandDirekt(cmd)

            Return ID
        End If

        ' Unknown task names also return the ID, so they are deleted unexecuted.
        Return ID
    End Function

    ''' <summary>
    ''' Task ausführen
    ''' </summary>
    ''' <param name="task">z.B VorgangAbschliessenBar</param>
    ''' <param name="parameters">Parameter-Name darf keine Sonderzeichen enthalten, darum hier mit einem - unterteilt</param>
    Public Sub AddTask(task As String, parameters As String, Optional ByVal zeitpunktDerAusfuehrung As Date = Nothing)
        WriteLog("AddTask " + task + " - " + parameters)

        ' Uses its own connection rather than the shared one, so it does not interfere with
        ' ExecuteTasks.
        Dim conn As MySqlConnection = NewMySQLConn(CurrentDB.ConnectionString)
        Try
            conn.Open()

            Dim cmd As New MySqlCommand("insert into tasks (`Task`, `Parameter`, `EarliestTimeToRun`) values (@Task, @Parameter, @EarliestTimeToRun)")
            cmd.Connection = conn
            cmd.Parameters.AddWithValue("Task", task)
            cmd.Parameters.AddWithValue("Parameter", parameters)
            cmd.Parameters.AddWithValue("EarliestTimeToRun", zeitpunktDerAusfuehrung)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' Failures are reported here and not rethrown. The caller cannot tell that the insert
            ' failed.
            HandleAppError(ex, "AddTask", True)
        Finally
            If conn IsNot Nothing Then
                conn.Close()
            End If
        End Try
    End Sub

End Module
