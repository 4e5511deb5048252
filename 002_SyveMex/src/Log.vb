''' <summary>
''' Registers itself as the library's log window on load, then appends each logged string unchanged.
''' </summary>
Public Class Log
	Implements IntraSell_DLL.InterfaceLogger

	Public Sub WriteLine(ByVal s As String) Implements IntraSell_DLL.InterfaceLogger.WriteLine
		LogTextBox.AppendText(s)
	End Sub

	Private Sub Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		IntraSell_DLL.ModuleLog.LogWindow = Me
	End Sub
End Class
