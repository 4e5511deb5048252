Imports System.IO

Public Module DatabaseFilename

    Public Function GetDatabaseName(ByVal relativeOrAbsolutePath As String) As String

        ' A path that already resolves, whether relative to the current directory or absolute, is
        ' returned unchanged.
        If (File.Exists(relativeOrAbsolutePath) = True) Then

            Return (relativeOrAbsolutePath)

        End If

        Dim folder As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

        ' GetDirectoryName turns the CodeBase URI's slashes into the platform's separator, leaving a
        ' "file:\" prefix to strip on Windows and "file:" under Mono.
        folder = folder.Replace("file:\", "").Replace("file:", "")

        Dim filename As String = folder + relativeOrAbsolutePath

        ' The platform's separator is added only when neither side has one, e.g. "C:\app" + "data.mdb"
        ' gives "C:\app\data.mdb".
        If (Right(folder, 1) <> Path.DirectorySeparatorChar And Left(relativeOrAbsolutePath, 1) <> Path.DirectorySeparatorChar) Then

            filename = (folder + (Path.DirectorySeparatorChar + relativeOrAbsolutePath))

        End If

        If File.Exists(filename) = False Then
            Throw New Exception("Missing file " + filename)
        End If

        Return (filename)

    End Function

End Module
