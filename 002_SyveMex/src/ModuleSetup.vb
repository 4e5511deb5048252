Imports System.Globalization
Imports System.IO
Imports System.Threading

''' <summary>
''' Start-up settings of the program: its language and the templates it reads.
''' </summary>
Module ModuleSetup

    ''' <summary>
    ''' Sets ModuleGlobals.Language (1 German, 2 English, 3 Bulgarian) and the UI culture from a language code
    ''' as ofdictionary names its columns (DEU, ENG, BUL), such as My.Settings.language; an unknown code keeps German.
    ''' </summary>
    Public Sub SpracheFestlegen(ByVal language As String)
        Dim culture As String
        Select Case UCase(language)
            Case "ENG"
                ModuleGlobals.Language = 2
                culture = "en-US"
            Case "BUL"
                ModuleGlobals.Language = 3
                culture = "bg-BG"
            Case Else
                ModuleGlobals.Language = 1
                culture = "de-DE"
        End Select
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(culture)
    End Sub

    ''' <summary>
    ''' Copies the shipped templates (vorlagen\ beside the program) into the working folder, where the
    ''' program reads them (e.g. vorlagen\logo.png); files already there stay.
    ''' </summary>
    Public Sub CopyVorlagen()
        Dim quelle As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vorlagen")
        Dim ziel As String = Path.GetFullPath("vorlagen")
        If Not Directory.Exists(quelle) OrElse Path.GetFullPath(quelle) = ziel Then Exit Sub

        Directory.CreateDirectory(ziel)
        For Each datei As String In Directory.GetFiles(quelle)
            Dim zielDatei As String = Path.Combine(ziel, Path.GetFileName(datei))
            If Not File.Exists(zielDatei) Then File.Copy(datei, zielDatei)
        Next
    End Sub

End Module
