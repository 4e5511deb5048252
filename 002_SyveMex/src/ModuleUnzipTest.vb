''' <summary>
''' Extracts a fixed test archive without a password into a fixed folder.
''' </summary>
Module ModuleUnzipTest

    Public Sub Unzip2()

        ExtractZipFile("C:\\testzip.zip", "", "c:\\test\\")


    End Sub

End Module
