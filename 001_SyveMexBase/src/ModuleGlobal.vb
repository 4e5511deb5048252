' Holds the shared IntraSell connection and routes command requests to listeners of
' CommandRequestEvent. Commands reach them either at once through RequestCommandDirekt, or later:
' RequestCommand serialises them into a task row that ModuleTasks.ExecuteTasks reads, deserialises
' and hands back to RequestCommandDirekt.
Imports IntraSell_DLL

Public Module ModuleGlobal
    Public intrasell As New IntraSellConn

#Region "Commands"
    Public Event CommandRequestEvent(ByVal cmd As IntraSellCommand)

    Public Sub SetConnection(ByVal connString As String)
        My.Settings.intrasell_daten_2_ConnectionString = connString

        ' #Arbeitstabletausch
        intrasell.Init(connString)

        ' The string is only assigned while the connection is not open; an open connection keeps
        ' its current string.
        If intrasell.MySQLConn.State <> ConnectionState.Open Then
            intrasell.MySQLConn.ConnectionString = connString
        End If
    End Sub

    Public Sub ResetConnection(ByVal connString As String, Optional ByVal closeOpenConnection As Boolean = False)
        My.Settings.intrasell_daten_2_ConnectionString = connString

        ' #Arbeitstabletausch
        intrasell.Init(connString)

        ' Closing first lets the check below apply the new string even when the connection was
        ' open.
        If closeOpenConnection Then
            intrasell.MySQLConn.Close()
        End If

        If intrasell.MySQLConn.State <> ConnectionState.Open Then
            intrasell.MySQLConn.ConnectionString = connString
        End If
    End Sub

    ''' <summary>
    ''' Das Command für einen Vorgang anfordern und sofort ausführen
    ''' </summary>
    Public Sub RequestCommandDirekt(ByVal cmd As IntraSellCommand)
        Try
            ' A null command is ignored, and exceptions from event handlers go to HandleAppError
            ' instead of the caller.
            If cmd Is Nothing Then Exit Sub

            RaiseEvent CommandRequestEvent(cmd)

        Catch ex As Exception
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    ''' <summary>
    ''' Command soll angefordert werden
    ''' -> Task anlegen, daraus wird dann das Command geholt
    ''' </summary>
    Public Sub RequestCommand(ByVal cmd As IntraSellCommand)
        ' The command only runs once ExecuteTasks picks up this task, and only on a PC whose call
        ' passes True for PcHatSignaturEinheit.
        AddTask(ModuleTasks.RequestCommand, cmd.Serialize, Nothing)
    End Sub

    Public Sub RequestCommandMitZeitpunktDerAusfuehrung(ByVal cmd As IntraSellCommand, ByVal zeitpunktDerAusfuehrung As Date)
        ' task anlegen
        '-> automatischer Prozess:  ExecuteTasks

        AddTask(ModuleTasks.RequestCommand, cmd.Serialize, zeitpunktDerAusfuehrung)
    End Sub

#End Region

End Module
