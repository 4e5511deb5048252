Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>
''' Sign-in of the staff (ofMitarbeiter) and the last user name used on this PC.
''' </summary>
Module ModuleLogin

    Private ReadOnly LastUsernameFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "SyveMex", "lastusername.txt")

    ''' <summary>
    ''' True when user and password match a row of ofMitarbeiter; then MitarbeiterID and Username are set.
    ''' </summary>
    Public Function LoginUser(ByVal user As String, ByVal password As String) As Boolean
        Dim cmd As New MySqlCommand("select IDNR from ofMitarbeiter where Username=@Username and Passwort=@Passwort")
        cmd.Parameters.AddWithValue("Username", user)
        cmd.Parameters.AddWithValue("Passwort", password)
        Dim id As Object = FunctionsDB.FirstRow(cmd)
        If FunctionsDB.IsNull(id) Then Return False

        MitarbeiterID = CInt(id)
        Username = user
        WriteLog("Angemeldet: " & user)
        Return True
    End Function

    Public Sub saveLastUsername()
        Directory.CreateDirectory(Path.GetDirectoryName(LastUsernameFile))
        File.WriteAllText(LastUsernameFile, Username)
    End Sub

    Public Sub readLastUsername()
        If File.Exists(LastUsernameFile) Then Username = File.ReadAllText(LastUsernameFile)
    End Sub

End Module
