''' <summary>A window that shows the log lines (ModuleLog.LogWindow).</summary>
Public Interface InterfaceLogger
    Sub WriteLine(ByVal s As String)
End Interface
