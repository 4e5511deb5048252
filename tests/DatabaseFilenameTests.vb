Imports System.IO

Public Class DatabaseFilenameTests

    <Fact>
    Public Sub GetDatabaseName_ExistingPathUnchanged_MissingThrows()
        ' GetTempFileName creates the file, so this path exists and must come back unchanged.
        Dim existing As String = Path.GetTempFileName()
        Try
            Assert.Equal(existing, IntraSell_AccessAutomation.GetDatabaseName(existing))
        Finally
            File.Delete(existing)
        End Try

        ' A missing name throws a plain Exception naming the file after the prefix.
        Dim ex = Assert.Throws(Of Exception)(Function() IntraSell_AccessAutomation.GetDatabaseName("no_such_database.mdb"))
        Assert.StartsWith("Missing file ", ex.Message)
        Assert.EndsWith("no_such_database.mdb", ex.Message)
    End Sub

End Class
