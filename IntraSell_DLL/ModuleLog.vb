''' <summary>
''' Log lines go to the log file in the application folder and, once set, to LogWindow.
''' </summary>
Public Module ModuleLog

    Public LogWindow As InterfaceLogger

    ''' <summary>The log file; a relative name lies in the application folder.</summary>
    Public LogFileName As String = "IntraSell.log"

    Private ReadOnly FileLock As New Object

    Public Sub WriteLog(ByVal s As String)
        Dim line As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & s
        WriteToFile(line)

        ' A closed log window is dropped, so logging goes on without it.
        If TypeOf LogWindow Is Control AndAlso CType(LogWindow, Control).IsDisposed Then LogWindow = Nothing
        If LogWindow IsNot Nothing Then LogWindow.WriteLine(line & Environment.NewLine)
    End Sub

    Public Sub WriteDebug(ByVal s As String)
        Debug.WriteLine(s)
        WriteToFile(Now.ToString("yyyy-MM-dd HH:mm:ss") & " DEBUG " & s)
    End Sub

    Private Sub WriteToFile(ByVal line As String)
        SyncLock FileLock
            IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, LogFileName), line & Environment.NewLine)
        End SyncLock
    End Sub

End Module
