Public Module ModuleMessages

    ''' <summary>
    ''' Logs the error and, unless silent, shows it in a message box. Never throws.
    ''' </summary>
    Public Sub HandleAppError(ByVal ex As Exception, Optional ByVal context As String = Nothing, Optional ByVal silent As Boolean = False)
        Try
            Dim msg As String = If(String.IsNullOrEmpty(context), "", context & ": ") & ex.Message
            WriteLog("Fehler: " & msg)
            WriteDebug(ex.ToString)

            If Not silent Then
                MessageBox.Show(msg, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch
            ' Reporting an error must never raise another one.
        End Try
    End Sub

End Module
