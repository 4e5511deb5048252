''' <summary>
''' Settings of this PC: lines "key=value" in IntraSell.ini in the application folder.
''' </summary>
Public Class ClassSettings

    Private ReadOnly FileName As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IntraSell.ini")

    ''' <summary>The value of key, "" when the key or the file is missing. Read anew each time.</summary>
    Public Function Read(ByVal key As String) As String
        If Not IO.File.Exists(FileName) Then Return ""

        For Each line As String In IO.File.ReadAllLines(FileName)
            Dim pos As Integer = line.IndexOf("="c)
            If pos > 0 AndAlso line.Substring(0, pos).Trim() = key Then
                Return line.Substring(pos + 1).Trim()
            End If
        Next

        Return ""
    End Function

End Class
