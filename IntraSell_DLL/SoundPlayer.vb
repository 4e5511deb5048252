''' <summary>
''' An alert tone through Console.Beep. Without a sound device nothing is heard and nothing is
''' thrown.
''' </summary>
Public Class SoundPlayer

    Public Sub New(ByVal owner As Form)
    End Sub

    ''' <summary>Beeps count times with pauseMs between the beeps; async returns at once.</summary>
    Public Sub SoundPlay(ByVal count As Integer, ByVal pauseMs As Integer, ByVal async As Boolean)
        If async Then
            Threading.ThreadPool.QueueUserWorkItem(Sub(state) Play(count, pauseMs))
        Else
            Play(count, pauseMs)
        End If
    End Sub

    Private Shared Sub Play(ByVal count As Integer, ByVal pauseMs As Integer)
        Try
            For i As Integer = 1 To count
                If i > 1 Then Threading.Thread.Sleep(pauseMs)
                Console.Beep(880, 200)
            Next
        Catch ex As Exception
            WriteDebug("SoundPlay: " & ex.Message)
        End Try
    End Sub

End Class
