' Extracts every file entry of a zip archive into a folder with SharpZipLib, optionally using a
' password, and logs the start, the parameters and completion. Directory entries are skipped, and
' file entries whose resolved path falls outside the target folder are logged and skipped. Parent
' folders are created as needed, and each entry is streamed to disk through a 4 KB buffer. The
' archive is closed in a Finally block, after which the call waits five seconds before logging
' completion.
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.IO
Imports System.Threading
Imports IntraSell_DLL.ModuleLog

Module ModuleUnZip

    Public Sub ExtractZipFile(ByVal archiveFilenameIn As String, ByVal password As String, ByVal outFolder As String)

        WriteLog("Extract ZipFile START")
        WriteLog("archive: " + archiveFilenameIn)
        WriteLog("password: " + If(String.IsNullOrEmpty(password), "", "***"))
        WriteLog("outFolder: " + outFolder)

        Dim zf As ZipFile = Nothing
        Try
            Dim fsIn As FileStream = File.OpenRead(archiveFilenameIn)
            zf = New ZipFile(fsIn)
            If String.IsNullOrEmpty(password) = False Then
                zf.Password = password
            End If

            ' An empty outFolder resolves to the current directory. The trailing separator keeps a
            ' sibling folder such as C:\test2 from passing the prefix check against C:\test\.
            Dim baseFolderFull As String = Path.GetFullPath(If(String.IsNullOrEmpty(outFolder), ".", outFolder))
            If Not baseFolderFull.EndsWith(Path.DirectorySeparatorChar.ToString()) AndAlso Not baseFolderFull.EndsWith(Path.AltDirectorySeparatorChar.ToString()) Then
                baseFolderFull = baseFolderFull + Path.DirectorySeparatorChar
            End If

            For Each ze As ZipEntry In zf
                If ze.IsFile = False Then
                    Continue For
                End If
                Dim entryFileName As String = ze.Name
                Dim fullZipToPath As String = Path.Combine(outFolder, entryFileName)
                Dim resolvedPath As String = Path.GetFullPath(Path.Combine(baseFolderFull, entryFileName))
                ' For example, an entry named ..\x.txt under C:\test\ resolves to C:\x.txt, which
                ' fails this prefix test and is skipped.
                If Not resolvedPath.StartsWith(baseFolderFull, StringComparison.OrdinalIgnoreCase) Then
                    WriteLog("skipped entry outside outFolder: " + entryFileName)
                    Continue For
                End If

                Dim buffer(4095) As Byte
                Dim zipStream As Stream = zf.GetInputStream(ze)
                Dim directoryName As String = Path.GetDirectoryName(fullZipToPath)
                If directoryName.Length > 0 Then
                    Directory.CreateDirectory(directoryName)
                End If


                Using streamWriter As FileStream = File.Create(fullZipToPath)
                    StreamUtils.Copy(zipStream, streamWriter, buffer)
                End Using
            Next
        Finally
            If zf IsNot Nothing Then
                zf.IsStreamOwner = True
                ' Makes close also shut the underlying stream
                zf.Close() ' Ensure we release resources
            End If
        End Try
        Thread.Sleep(5000)
        WriteLog("Extract ZipFile DONE")
    End Sub
End Module
