Imports System.IO
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' The main form: connects, signs in, runs the task queue and opens each job from its menu.
''' </summary>
Public Class Main

	''' <summary>
	''' Read on every timer tick for the local SIGNATUREINHEIT value, so this PC's setting decides
	''' each time whether queued tasks are carried out.
	''' </summary>
	Private ReadOnly settings As New ClassSettings

	''' <summary>
	''' Errors here go to HandleAppError and the form still opens, so Main can stand without a
	''' connection or subscription.
	''' </summary>
	Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Try
			SetConnection(My.Settings.intrasell_daten_2_ConnectionString)
			' Every command that SyveMex_Base.ModuleGlobal raises through CommandRequestEvent
			' lands in CommandRequested; without this line such commands reach nothing in this
			' form.
			AddHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf CommandRequested
			ModuleStyle.StyleForm(Me)
			ModuleStyle.StyleMenu(MenuStrip1)
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	''' <summary>
	''' Sign-in once Main is shown (the splash screen is gone by then), then the task queue starts.
	''' </summary>
	Private Sub Main_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
		' ShowDialog blocks until the sign-in window closes, so the timer and with it the task
		' queue only start afterwards.
		Login.ShowDialog(Me)
		TimerTasks.Start()
	End Sub

#Region "Tasks"
	Private Sub TimerTasks_Tick(sender As Object, e As EventArgs) Handles TimerTasks.Tick
		' Only a PC with a signature unit (local setting SIGNATUREINHEIT = 1) carries the queued tasks out.
		ExecuteTasks(settings.Read("SIGNATUREINHEIT") = "1")
	End Sub

	''' <summary>
	''' Stands in for the client that carries document commands out: loads the command's document and logs both.
	''' </summary>
	Public Sub CommandRequested(ByVal cmd As IntraSellCommand)
		' Commands that name no document are only logged, as the XML text Serialize produces.
		Dim vorgangCmd = TryCast(cmd, IntraSellVorgangCommand)
		If vorgangCmd Is Nothing Then
			WriteLog("Command: " & cmd.Serialize())
			Exit Sub
		End If

		Dim vorgaenge As New dsVorgaenge.buchvorgangDataTable
		' Typ and Nummer go in as parameters, so the table holds at most the rows of that one
		' document.
		Using da As New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT * FROM buchvorgang WHERE Typ = @Typ AND Nummer = @Nummer", CurrentDB)
			da.SelectCommand.Parameters.AddWithValue("Typ", vorgangCmd.Typ)
			da.SelectCommand.Parameters.AddWithValue("Nummer", vorgangCmd.Nummer)
			da.Fill(vorgaenge)
		End Using
		' Looks the row up by its key, Nummer first, then Typ; Nothing when the select found no
		' row.
		Dim row = vorgaenge.FindByNummerTyp(vorgangCmd.Nummer, vorgangCmd.Typ)
		' VorgangInBearbeitung reads Notiz unchecked: a document without one (most, and every month receipt) gets "".
		If row IsNot Nothing AndAlso row.IsNotizNull Then row.Notiz = ""
		' For Typ "AU" and Nummer 7 with no row, the log reads "Command … für Vorgang AU-7 (nicht
		' gefunden)"; otherwise VorgangInBearbeitung's text names the document.
		Dim vorgang As String = If(row Is Nothing, vorgangCmd.Typ & "-" & vorgangCmd.Nummer & " (nicht gefunden)", New VorgangInBearbeitung(row).ToString())
		WriteLog("Command " & vorgangCmd.command.ToString() & " für Vorgang " & vorgang)
	End Sub
#End Region

#Region "Programm"
	Private Sub LogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogToolStripMenuItem.Click
		Log.Show()
	End Sub

	Private Sub VerbindungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerbindungToolStripMenuItem.Click
		Try
			' InputBox returns "" on Cancel, so Cancel or an emptied box leaves the connection as
			' it is.
			Dim connString As String = InputBox("Verbindungszeichenfolge", "Verbindung ändern", My.Settings.intrasell_daten_2_ConnectionString)
			If connString <> "" Then VerbindungAendern(connString)
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	''' <summary>
	''' Writes the connection into the config file, where the next start reads it, and switches the running connection to it.
	''' </summary>
	Friend Shared Sub VerbindungAendern(ByVal connString As String)
		' The appSettings entry is written first; should a later step throw, that entry already
		' holds the new string.
		AppConfigFileSettings.UpdateAppSettings("SyveMex.My.MySettings.intrasell_daten_2_ConnectionString", connString)
		' Mono's settings read the connection from applicationSettings, where App.config holds it too.
		Dim config As New Xml.XmlDocument
		config.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
		' If App.config lacks this setting node, SelectSingleNode yields Nothing and this line
		' throws before the file is saved or the connection switched.
		config.SelectSingleNode("//SyveMex.My.MySettings/setting[@name='intrasell_daten_2_ConnectionString']/value").InnerText = connString
		config.Save(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
		ResetConnection(connString, True)
		' Keeps the running settings in step, so the connection dialog offers the new string as
		' its default next time.
		My.Settings("intrasell_daten_2_ConnectionString") = connString
	End Sub

	Private Sub DatenbankdateiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatenbankdateiToolStripMenuItem.Click
		Try
			MsgBox(IntraSell_AccessAutomation.GetDatabaseName(My.Settings.intrasell_mdb_filename))
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub
#End Region

#Region "Lager und Verkauf"
	Private Sub LagerorteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LagerorteToolStripMenuItem.Click
		Lagerort.Show()
	End Sub

	Private Sub LagerbuchungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LagerbuchungToolStripMenuItem.Click
		Lagerbuchung.Show()
	End Sub

	Private Sub VerkaufsstatistikToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerkaufsstatistikToolStripMenuItem.Click
		VorgangStat.Show()
	End Sub

	Private Sub BestellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BestellungToolStripMenuItem.Click
		' Only a "-" is checked; "AU-12" splits into Typ "AU" and Nummer 12, and text after the
		' dash must convert with CInt.
		Dim vorgang As String = InputBox("Vorgang (Typ-Nummer)", "Online-Bestellung", "AU-1")
		If Not vorgang.Contains("-") Then Exit Sub
		Dim transportMethode As String = InputBox("Transportmethode", "Online-Bestellung", "Zustellung " & Now.ToString())
		' The whole Typ-Nummer text goes along as well as its two parts, with Nothing as the last
		' argument.
		PopUp.ShowPopUp("IntraSell", vorgang, vorgang.Split("-")(0), CInt(vorgang.Split("-")(1)), transportMethode, Nothing)
	End Sub

	Private Sub BestellfehlerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BestellfehlerToolStripMenuItem.Click
		Dim fehler As String = InputBox("Fehlermeldung", "Bestellfehler")
		' An empty entry or Cancel shows nothing.
		If fehler <> "" Then PopUp.ShowError("IntraSell", "", fehler, Nothing)
	End Sub
#End Region

#Region "Drucker und Kassa"
	Private Sub DateiDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateiDruckenToolStripMenuItem.Click
		Try
			Using fenster As New OpenFileDialog
				If fenster.ShowDialog() = DialogResult.OK Then PrintFile(fenster.FileName)
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub ZeilenvorschubToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZeilenvorschubToolStripMenuItem.Click
		Try
			PrintLineFeed()
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub LogoDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoDruckenToolStripMenuItem.Click
		Try
			PrintLogo()
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub QRCodeDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QRCodeDruckenToolStripMenuItem.Click
		Try
			Dim vorgang As String = InputBox("Vorgang (Typ-Nummer)", "QR-Code drucken")
			' Split like the order dialog: "RE-5" prints for Typ "RE", Nummer 5; text without a
			' dash prints nothing.
			If vorgang.Contains("-") Then PrintQRCode(vorgang.Split("-")(0), CInt(vorgang.Split("-")(1)))
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub SqlAlsTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SqlAlsTextToolStripMenuItem.Click
		Try
			Dim sql As String = InputBox("SQL", "SQL als Text")
			If sql <> "" Then MsgBox(SqlToText(sql))
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub BelegRegistrierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelegRegistrierenToolStripMenuItem.Click
		Try
			Dim vorgang As String = InputBox("Vorgang (Typ-Nummer)", "Vorgang registrieren")
			If Not vorgang.Contains("-") Then Exit Sub
			Using fenster As New OpenFileDialog With {.Title = "Druckdatei"}
				' The document is passed as Typ and Nummer together with the print file the user
				' picked; cancelling the file dialog registers nothing.
				If fenster.ShowDialog() = DialogResult.OK Then RegKassaUeberleitung(vorgang.Split("-")(0), CInt(vorgang.Split("-")(1)), fenster.FileName)
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Sub KassaVerwaltungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KassaVerwaltungToolStripMenuItem.Click
		Try
			KassaVerwaltung(Me)
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub
#End Region

#Region "Daten"
	Private Sub ArtikelExportierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArtikelExportierenToolStripMenuItem.Click
		Try
			Using fenster As New SaveFileDialog With {.Filter = "CSV|*.csv"}
				' The whole export text is built by ExportArtikelCSV before the file is written in
				' one step.
				If fenster.ShowDialog() = DialogResult.OK Then File.WriteAllText(fenster.FileName, ExportArtikelCSV())
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	''' <summary>
	''' Reads a file in ExportArtikelCSV's format: ArtNr;Barcode;Bezeichnung;delivery price gross;gross price;MWST;Kategorie;Beschreibung;"Modifikationen".
	''' </summary>
	Private Sub ArtikelImportierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArtikelImportierenToolStripMenuItem.Click
		Try
			Using fenster As New OpenFileDialog With {.Filter = "CSV|*.csv"}
				If fenster.ShowDialog() = DialogResult.OK Then ArtikelAusCsv(fenster.FileName)
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Friend Shared Sub ArtikelAusCsv(ByVal filename As String)
		For Each f As String() In LeseCsv(filename)
			' Fields map as 0 ArtNr, 1 barcode, 2 Bezeichnung, 3–5 the two prices and MWST, 6
			' Kategorie, 7 Beschreibung, 8 Modifikationen; CDec parses with the current culture,
			' and a line with fewer than nine fields throws, leaving earlier lines imported.
			ImportiereArtikel("CSV", f(0), f(2), f(6), CDec(f(3)), CDec(f(4)), CDec(f(5)), f(1), f(7), True, True, f(8), True, True)
		Next
	End Sub

	''' <summary>
	''' One customer a line, in CreateOrUpdateCustomer's parameter order from ExtSystem to Preisliste.
	''' </summary>
	Private Sub KundenImportierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KundenImportierenToolStripMenuItem.Click
		Try
			Using fenster As New OpenFileDialog With {.Filter = "CSV|*.csv"}
				If fenster.ShowDialog() <> DialogResult.OK Then Exit Sub
				For Each f As String() In LeseCsv(fenster.FileName)
					' Needs fifteen fields; the seventh goes through CInt, the rest are passed as
					' text.
					CreateOrUpdateCustomer(f(0), f(1), f(2), f(3), f(4), f(5), CInt(f(6)), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14))
				Next
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub

	Private Shared Function LeseCsv(ByVal filename As String) As List(Of String())
		Dim zeilen As New List(Of String())
		' Semicolons separate fields and quoted fields may hold semicolons; no line is skipped, so
		' a header line is returned like any data line.
		Using parser As New TextFieldParser(filename) With {.Delimiters = {";"}, .HasFieldsEnclosedInQuotes = True}
			While Not parser.EndOfData
				' All lines are read before any import starts, so the file is closed by the time
				' the database work begins.
				zeilen.Add(parser.ReadFields())
			End While
		End Using
		Return zeilen
	End Function

	Private Sub DokumenteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DokumenteToolStripMenuItem.Click
		Dim tabelle As String = InputBox("Tabellenname", "Dokumente", "ofadressen")
		If tabelle = "" Then Exit Sub
		' Defaults show the form of input expected: a table name and a filter such as "IDNR=1";
		' Cancel on the filter leaves it "".
		Dim dokumente As New ucDokumente With {.TabelleName = tabelle, .FilterString = InputBox("Filter", "Dokumente", "IDNR=1"), .Dock = DockStyle.Fill}
		Dim fenster As New Form With {.Text = "Dokumente: " & tabelle & " " & dokumente.FilterString}
		fenster.Controls.Add(dokumente)
		' Loads after TabelleName and FilterString are set and before the window appears.
		dokumente.LadeDaten()
		fenster.Show()
	End Sub

	Private Sub ArchivEntpackenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivEntpackenToolStripMenuItem.Click
		Try
			Using fenster As New OpenFileDialog With {.Filter = "ZIP|*.zip"}
				If fenster.ShowDialog() <> DialogResult.OK Then Exit Sub
				' Suggests the archive's own folder; an empty password entry passes "" on to
				' ExtractZipFile.
				Dim ordner As String = InputBox("Zielordner", "Archiv entpacken", Path.GetDirectoryName(fenster.FileName))
				If ordner <> "" Then ExtractZipFile(fenster.FileName, InputBox("Kennwort (leer: keines)", "Archiv entpacken"), ordner)
			End Using
		Catch ex As Exception
			HandleAppError(ex)
		End Try
	End Sub
#End Region

	''' <summary>
	''' A plain window that only hosts the palette control, filled to its size.
	''' </summary>
	Private Sub FarbpaletteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FarbpaletteToolStripMenuItem.Click
		Dim fenster As New Form With {.Text = "Farbpalette"}
		fenster.Controls.Add(New ucColorPalette With {.Dock = DockStyle.Fill})
		fenster.Show()
	End Sub

End Class
