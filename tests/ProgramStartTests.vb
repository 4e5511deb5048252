Imports System.Globalization

''' <summary>
''' The program's start: language, sign-in against ofMitarbeiter, the log window.
''' </summary>
Public Class ProgramStartTests

    Public Sub New()
        ' Each test here needs the shared test database connection.
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub SpracheFestlegen_SetsLanguageNumberAndCulture()
        ' Each language code sets its number and the UI culture: ENG gives 2 and en-US, BUL gives
        ' 3, DEU gives 1 and de-DE.
        SyveMex.ModuleSetup.SpracheFestlegen("ENG")
        Assert.Equal(2, SyveMex.ModuleGlobals.Language)
        Assert.Equal("en-US", CultureInfo.CurrentUICulture.Name)
        SyveMex.ModuleSetup.SpracheFestlegen("BUL")
        Assert.Equal(3, SyveMex.ModuleGlobals.Language)
        ' Ending on DEU leaves German set for the tests that run after this one.
        SyveMex.ModuleSetup.SpracheFestlegen("DEU")
        Assert.Equal(1, SyveMex.ModuleGlobals.Language)
        Assert.Equal("de-DE", CultureInfo.CurrentUICulture.Name)
    End Sub

    <Fact>
    Public Sub Login_ChecksPassword_AndClosesWhenNoPasswordIsSet()
        TestDb.Execute("delete from ofmitarbeiter where IDNR = 9701")
        ' This clears the password of every employee in the test database, which is the case where
        ' the sign-in form is expected to close itself.
        TestDb.Execute("update ofmitarbeiter set Passwort = null")
        Using form As New SyveMex.Login
            form.Show()
            ' Lets pending window messages run, so a close started during loading takes effect
            ' before Visible is checked.
            Application.DoEvents()
            Assert.False(form.Visible)
        End Using

        TestDb.Execute("insert into ofmitarbeiter (IDNR, Username, Passwort) values (9701, 'kassa9701', 'geheim')")
        Try
            Assert.False(SyveMex.ModuleLogin.LoginUser("kassa9701", "falsch"))
            Assert.True(SyveMex.ModuleLogin.LoginUser("kassa9701", "geheim"))
            ' A successful sign-in stores the employee's IDNR and user name in the global fields.
            Assert.Equal(9701, SyveMex.ModuleGlobals.MitarbeiterID)
            Assert.Equal("kassa9701", SyveMex.ModuleGlobals.Username)
        Finally
            TestDb.Execute("delete from ofmitarbeiter where IDNR = 9701")
        End Try
    End Sub

    <Fact>
    Public Sub Start_LogsIntoTheFileThatLogFilenameNames()
        ' A unique name keeps a log file left by an earlier run from satisfying the check.
        Dim name As String = "Starttest" & Guid.NewGuid().ToString("N") & ".log"
        Dim datei As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
        ' The setting is changed before the startup handler runs, since that handler takes the log
        ' file name from it.
        SyveMex.My.MySettings.Default("LOG_FILENAME") = name
        Try
            Call New SyveMex.My.MyApplication().Me_Startup(Nothing, Nothing)
            WriteLog("Zeile für die Logdatei")
            Assert.Contains("Zeile für die Logdatei", IO.File.ReadAllText(datei))
        Finally
            SyveMex.My.MySettings.Default("LOG_FILENAME") = "IntraSell.log"
            ' Startup copied the name into ModuleLog as well, so both the setting and that field
            ' are restored.
            ModuleLog.LogFileName = "IntraSell.log"
            IO.File.Delete(datei)
        End Try
    End Sub

    <Fact>
    Public Sub WriteLog_ReachesTheOpenLogWindow()
        Using form As New SyveMex.Log
            ' WriteLog reaches any Log form that is open, as well as the log file.
            form.Show()
            WriteLog("Zeile für das Logfenster")
            Assert.Contains("Zeile für das Logfenster", form.LogTextBox.Text)
        End Using
    End Sub

End Class
