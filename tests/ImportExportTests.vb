Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

''' <summary>
''' The jobs of Main's data menu: article and customer import, article export, documents, unzip, connection,
''' database file and styling. Test rows get keys and names of their own.
''' </summary>
Public Class ImportExportTests

    ''' <summary>
    ''' One generator for all tests of the class; keys fall in wide ranges, so a clash with existing
    ''' rows is unlikely.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()

    Public Sub New()
        TestDb.Verbinden()
    End Sub

    ''' <summary>
    ''' Deletes everything an article test created under one category name. Mapping rules and sale
    ''' prices are found by joining through grartikel and the category. They must therefore go
    ''' before the articles, and the articles before the category.
    ''' </summary>
    Private Shared Sub LoescheArtikel(ByVal kategorie As String)
        TestDb.Execute("DELETE m FROM mapping_rules m JOIN grartikel a ON m.key_value = a.ArtNr JOIN `grartikel-kategorien` k ON a.ArtKatNr = k.ArtKatNr WHERE k.Name = @p0;" &
                       "DELETE p FROM `grartikel-vkpreisperselection` p JOIN grartikel a ON p.ArtNr = a.ArtNr JOIN `grartikel-kategorien` k ON a.ArtKatNr = k.ArtKatNr WHERE k.Name = @p0;" &
                       "DELETE a FROM grartikel a JOIN `grartikel-kategorien` k ON a.ArtKatNr = k.ArtKatNr WHERE k.Name = @p0;" &
                       "DELETE FROM `grartikel-kategorien` WHERE Name = @p0", kategorie)
    End Sub

    <Fact>
    Public Sub ImportiereArtikel_NetFromGross_NewCategory_MappingFindsItAgain_DeliveryPriceStoredNet()
        Dim key As Integer = Rnd.Next(100000000, 2000000000)
        Dim kategorie As String = "ImportKat " & key
        Try
            ' Gross 12 at 20 % VAT gives net 10, the PreisATS checked below; the category does not
            ' exist yet and the import creates it.
            Dim artNr As Integer = ImportiereArtikel("Test", "E" & key, "Import " & key, kategorie, 0D, 12D, 20D)

            Dim artKatNr As Object = TestDb.Scalar("SELECT ArtKatNr FROM `grartikel-kategorien` WHERE Name = @p0", kategorie)
            Assert.NotNull(artKatNr)
            Assert.Equal(10D, CDec(TestDb.Scalar("SELECT PreisATS FROM grartikel WHERE ArtNr = @p0 AND ArtKatNr = @p1 AND EAN = @p2", artNr, artKatNr, "E" & key)))
            ' The mapping key is source and external ID joined by an underscore, Test_E plus the
            ' key, and it holds the article number.
            Assert.Equal(CStr(artNr), TestDb.Scalar("SELECT key_value FROM mapping_rules WHERE ext_table_name = @p0", "Test_E" & key))

            ' Renamed: only the mapping finds it; the gross delivery price 6 at 20 % is stored as 5 under "Zustellung".
            Assert.Equal(artNr, ImportiereArtikel("Test", "E" & key, "Umbenannt " & key, kategorie, 6D, 24D, 20D, UpdateArtikel:=True, Preis_Netto_Ist_Zustellpreis:=True))
            Assert.Equal("Umbenannt " & key, TestDb.Scalar("SELECT Bezeichnung FROM grartikel WHERE ArtNr = @p0", artNr))
            ' The update stores the new gross 24 as net 20.
            Assert.Equal(20D, CDec(TestDb.Scalar("SELECT PreisATS FROM grartikel WHERE ArtNr = @p0", artNr)))
            Assert.Equal(5.0, intrasell.preise.GetPreis(-1, artNr, 1, "Zustellung", Nothing))
        Finally
            LoescheArtikel(kategorie)
        End Try
    End Sub

    <Fact>
    Public Sub ImportiereArtikel_Mjam_KeyHashesIdCategoryAndName_RenamedIsNewArticle()
        Dim key As Integer = Rnd.Next(100000000, 2000000000)
        Dim kategorie As String = "MjamKat " & key
        Try
            ' For source mjam the EAN is the first six hex digits of an MD5 over ID, category and
            ' name, joined without separators.
            Dim pizza As Integer = ImportiereArtikel("mjam", "M1", "Pizza " & key, kategorie, 0D, 11D, 10D)
            Dim hash As Byte() = Security.Cryptography.MD5.Create().ComputeHash(Text.Encoding.UTF8.GetBytes("M1" & kategorie & "Pizza " & key))
            Assert.Equal(BitConverter.ToString(hash).Replace("-", "").Substring(0, 6), TestDb.Scalar("SELECT EAN FROM grartikel WHERE ArtNr = @p0", pizza))

            ' The same ID with another name hashes differently, so the import creates a second
            ' article instead of renaming the first.
            Assert.NotEqual(pizza, ImportiereArtikel("mjam", "M1", "Pasta " & key, kategorie, 0D, 11D, 10D))
        Finally
            LoescheArtikel(kategorie)
        End Try
    End Sub

    <Fact>
    Public Sub CreateOrUpdateCustomer_NumericIdBecomesIDNR_SameNamePhoneAddressIsMatched_OtherPhoneIsNew()
        ' A numeric ID, which the import takes as the new customer's IDNR.
        Dim idnr As Integer = Rnd.Next(800000000, 900000000)
        Dim name As String = "Kunde " & idnr
        Try
            Assert.Equal(idnr, CreateOrUpdateCustomer("Shop", CStr(idnr), name, "Eva", "", "Ringstrasse 1", 43, "1010", "Wien", "01 234", "0664 1", "eva@example.com", "", "Handel", "Zustellung"))
            ' The new address is marked Neu, with the source in BHReferenz and the external ID in
            ' EUNummer.
            Assert.Equal("Neu|Shop|" & idnr & "|Eva", TestDb.Scalar("SELECT CONCAT_WS('|', Status, BHReferenz, EUNummer, Vorname) FROM ofadressen WHERE IDNR = @p0", idnr))
            Assert.Equal("Handel|Zustellung", TestDb.Scalar("SELECT CONCAT_WS('|', Kundengruppe, Preisliste) FROM `ofadressen-settings` WHERE IDNR = @p0", idnr))

            ' Matched by name, address and phone (the mobile may differ): the existing customer stays as it is.
            Assert.Equal(idnr, CreateOrUpdateCustomer("Shop", "X" & idnr, name, "Anna", "", "Ringstrasse 1", 43, "1010", "Wien", "01 234", "", "", "", "Handel", "Zustellung"))
            ' The match returns the old IDNR and leaves its first name Eva, not the Anna passed
            ' in.
            Assert.Equal("Eva", TestDb.Scalar("SELECT Vorname FROM ofadressen WHERE IDNR = @p0", idnr))

            ' A different phone makes no match, so a second customer with the same name is
            ' created.
            Assert.NotEqual(idnr, CreateOrUpdateCustomer("Shop", "X" & idnr, name, "Eva", "", "Ringstrasse 1", 43, "1010", "Wien", "01 999", "0664 2", "", "", "Handel", "Zustellung"))
            Assert.Equal(2L, TestDb.Scalar("SELECT COUNT(*) FROM ofadressen WHERE Name = @p0", name))

            ' A number with brackets and dashes is stored as it is compared, so importing it again finds the customer.
            Dim klammern As Integer = CreateOrUpdateCustomer("Shop", "", name, "Max", "", "Ringstrasse 1", 43, "1010", "Wien", "(01) 777-1", "(0664) 3", "", "", "Handel", "Zustellung")
            Assert.Equal(klammern, CreateOrUpdateCustomer("Shop", "", name, "Max", "", "Ringstrasse 1", 43, "1010", "Wien", "(01) 777-1", "(0664) 3", "", "", "Handel", "Zustellung"))
        Finally
            TestDb.Execute("DELETE s FROM `ofadressen-settings` s JOIN ofadressen a ON s.IDNR = a.IDNR WHERE a.Name = @p0; DELETE FROM ofadressen WHERE Name = @p0", name)
        End Try
    End Sub

    <Fact>
    Public Sub ExportArtikelCSV_GrossFromGetPreis_NurAbholung_MainsImportReadsTheLineBack()
        Dim key As Integer = Rnd.Next(100000000, 2000000000)
        Dim kategorie As String = "ExportKat " & key
        Dim datei As String = Path.GetTempFileName()
        ' The current value of the export flag is kept so Finally can restore it, or delete it if
        ' it was absent.
        Dim nurOnline As Object = TestDb.Scalar("SELECT Wert FROM ofvars WHERE Name = 'WEBORDER_NUR_ONLINE_PRODUKTE_EXPORTIEREN'")
        TestDb.Execute("INSERT INTO `grartikel-kategorien` (ArtKatNr, Name) VALUES (@p0, @p1)", key, kategorie)
        ' The article is active but not active online, priced 10 net and 12 gross at 20 % VAT,
        ' with a delivery price of 5 under Zustellung.
        TestDb.Execute("INSERT INTO grartikel (ArtNr, Bezeichnung, Barcode, PreisATS, PreisATS_Brutto, MWST, ArtKatNr, Beschreibung, Modifikationen, ProduktAktiv, ProduktAktivOnline) " &
                       "VALUES (@p0, @p1, @p2, 10, 12, 20, @p0, 'Frisch', 'ohne Zwiebel', 1, 0)", key, "Export " & key, "B" & key)
        TestDb.Execute("INSERT INTO `grartikel-vkpreisperselection` (ArtNr, VKPreis, PreislisteName) VALUES (@p0, 5, 'Zustellung')", key)
        Try
            ' The flag is switched off for the export; the article, which is not active online,
            ' must still appear.
            SetVarValueBool("WEBORDER_NUR_ONLINE_PRODUKTE_EXPORTIEREN", False)
            ' Lines are split on CRLF or LF; exactly one begins with the article number and a
            ' semicolon.
            Dim zeile As String = ExportArtikelCSV().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Single(Function(z) z.StartsWith(key & ";"))
            Dim f As String() = zeile.Split(";"c)
            Assert.Equal({CStr(key), "B" & key, "Export " & key}, f.Take(3).ToArray())
            ' Field four is the delivery price 5 made gross at 20 %, giving 6; field five is the
            ' stored gross price 12.
            Assert.Equal(6D, CDec(f(3)))
            Assert.Equal(12D, CDec(f(4)))
            ' Not active online appends NUR ABHOLUNG! to the description, and the modifications
            ' arrive wrapped in double quotes.
            Assert.Equal({"20", kategorie, "Frisch NUR ABHOLUNG!", """ohne Zwiebel"""}, f.Skip(5).ToArray())

            ' Into an empty place again through Main's "Artikel importieren".
            TestDb.Execute("DELETE FROM `grartikel-vkpreisperselection` WHERE ArtNr = @p0; DELETE FROM grartikel WHERE ArtNr = @p0", key)
            File.WriteAllText(datei, zeile & vbLf)
            Main.ArtikelAusCsv(datei)

            ' The import keys its mapping as CSV_ plus the exported article number.
            Dim artNr As Integer = CInt(TestDb.Scalar("SELECT key_value FROM mapping_rules WHERE ext_table_name = @p0", "CSV_" & key))
            ' The import derives net 10 from gross 12, keeps category, modifications and VAT, and
            ' stores the article as active online.
            Assert.Equal("Export " & key & "|B" & key & "|10.0000|12.0000|20|" & key & "|ohne Zwiebel|1",
                         TestDb.Scalar("SELECT CONCAT_WS('|', Bezeichnung, Barcode, PreisATS, PreisATS_Brutto, MWST, ArtKatNr, Modifikationen, ProduktAktivOnline) FROM grartikel WHERE ArtNr = @p0", artNr))
            ' The gross 6 in the line is stored again as the net delivery price 5.
            Assert.Equal(5.0, intrasell.preise.GetPreis(-1, artNr, 1, "Zustellung", Nothing))
        Finally
            If nurOnline Is Nothing Then
                TestDb.Execute("DELETE FROM ofvars WHERE Name = 'WEBORDER_NUR_ONLINE_PRODUKTE_EXPORTIEREN'")
            Else
                TestDb.Execute("UPDATE ofvars SET Wert = @p0 WHERE Name = 'WEBORDER_NUR_ONLINE_PRODUKTE_EXPORTIEREN'", nurOnline)
            End If
            TestDb.Execute("DELETE FROM mapping_rules WHERE ext_table_name = @p0", "CSV_" & key)
            LoescheArtikel(kategorie)
            File.Delete(datei)
        End Try
    End Sub

    <Fact>
    Public Sub UcDokumente_ListsTheRecordsDocument_DeleteButtonRemovesIt()
        ' A table name of its own ties the saved documents to this test.
        Dim tabelle As String = "DokTest" & Rnd.Next()
        Dim datei As String = Path.GetTempFileName()
        Using fenster As New Form, dokumente As New ucDokumente With {.TabelleName = tabelle, .FilterString = "IDNR=7"}
            Try
                ' Two documents are saved for the same file, one under IDNR=7 and one under
                ' IDNR=8; the control's filter must show only the first.
                DokumentSpeichern(tabelle, "IDNR=7", datei)
                DokumentSpeichern(tabelle, "IDNR=8", datei)
                fenster.Controls.Add(dokumente)
                fenster.Show()
                dokumente.LadeDaten()

                Dim dokument = Assert.IsType(Of ucDokument)(Assert.Single(dokumente.FlowLayoutPanel1.Controls.Cast(Of Control)()))
                Assert.Equal(datei, dokument.DokumenteName)

                dokument.ButtonDelete.PerformClick()
                ' Deleting renames the shown entry to Gelöscht and removes the row with its Id.
                Assert.Equal("Gelöscht", dokument.DokumenteName)
                Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM ofDokumente WHERE Id = @p0", dokument.Id))
            Finally
                ' Removes both saved rows by table name, including the IDNR=8 one that was never
                ' shown.
                TestDb.Execute("DELETE FROM ofDokumente WHERE TabelleName = @p0", tabelle)
                File.Delete(datei)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub VerbindungAendern_ReachesTheNextStartsSettings_OtherConnectionStaysAndTheRunningOneSwitches()
        ' The running program's config file; its bytes are saved so Finally can put it back
        ' exactly.
        Dim datei As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        Dim original As Byte() = File.ReadAllBytes(datei)
        Dim neu As String = TestDb.ConnectionString & ";connectiontimeout=7"
        Try
            SyveMex.Main.VerbindungAendern(neu)

            ' Read as the settings of the next start read it: Mono from applicationSettings, .NET from connectionStrings.
            Dim config = Configuration.ConfigurationManager.OpenMappedExeConfiguration(New Configuration.ExeConfigurationFileMap With {.ExeConfigFilename = datei}, Configuration.ConfigurationUserLevel.None)
            Dim einstellungen = CType(config.GetSection("applicationSettings/SyveMex.My.MySettings"), Configuration.ClientSettingsSection)
            Assert.Equal(neu, einstellungen.Settings.Get("intrasell_daten_2_ConnectionString").Value.ValueXml.InnerText)
            Assert.Equal(neu, config.ConnectionStrings.ConnectionStrings("SyveMex.My.MySettings.intrasell_daten_2_ConnectionString").ConnectionString)
            ' The second setting, with no underscore before ConnectionString, keeps the test
            ' connection.
            Assert.Equal(TestDb.ConnectionString, config.ConnectionStrings.ConnectionStrings("SyveMex.My.MySettings.intrasell_daten_2ConnectionString").ConnectionString)
            ' The timeout 7 shows the live connection already uses the new string.
            Assert.Equal(7, CurrentDB.ConnectionTimeout)
        Finally
            File.WriteAllBytes(datei, original)
            ' Reconnects after the file is restored, so later tests run on the original
            ' connection.
            TestDb.Verbinden()
        End Try
    End Sub

    <Fact>
    Public Sub ExtractZipFile_WritesEntries_SkipsEntryOutsideTheFolder()
        Dim basis As String = Path.Combine(Path.GetTempPath(), "unzip" & Rnd.Next())
        Dim archiv As String = Path.Combine(basis, "test.zip")
        Dim ziel As String = Path.Combine(basis, "ziel")
        Directory.CreateDirectory(basis)
        Try
            Using zip As New ZipOutputStream(File.Create(archiv))
                ' One entry stays inside the target, the other climbs out of it with ../; each
                ' holds its own name as content.
                For Each name As String In {"sub/drin.txt", "../draussen.txt"}
                    zip.PutNextEntry(New ZipEntry(name))
                    Dim inhalt As Byte() = Text.Encoding.UTF8.GetBytes(name)
                    zip.Write(inhalt, 0, inhalt.Length)
                Next
            End Using

            ExtractZipFile(archiv, "", ziel)

            Assert.Equal("sub/drin.txt", File.ReadAllText(Assert.Single(Directory.GetFiles(ziel, "*", SearchOption.AllDirectories))))
            ' ../draussen.txt would land in basis, the folder above ziel, and must not exist.
            Assert.False(File.Exists(Path.Combine(basis, "draussen.txt")))
        Finally
            Directory.Delete(basis, True)
        End Try
    End Sub

    <Fact>
    Public Sub GetDatabaseName_FindsTheFileBesideTheProgram_FromAnotherFolder()
        Dim name As String = "db" & Rnd.Next() & ".mdb"
        ' The file is put in the program's folder, then the current folder is moved elsewhere, so
        ' only a lookup beside the program can find it.
        Dim datei As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
        Dim ordner As String = Directory.GetCurrentDirectory()
        File.WriteAllText(datei, "")
        Try
            Directory.SetCurrentDirectory(Path.GetTempPath())
            Dim gefunden As String = IntraSell_AccessAutomation.GetDatabaseName(name)
            Assert.Equal(datei, gefunden)
        Finally
            ' The current folder belongs to the whole process; restoring it keeps later tests from
            ' running in the temp folder.
            Directory.SetCurrentDirectory(ordner)
            File.Delete(datei)
        End Try
    End Sub

    <Fact>
    Public Sub ModuleStyle_StylesOnlyByDesignHellOrDunkel()
        Dim ini As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IntraSell.ini")
        ' Keeps any existing ini so Finally can restore it, or delete the one the test wrote.
        Dim vorher As Byte() = If(File.Exists(ini), File.ReadAllBytes(ini), Nothing)
        Try
            ' The red back color shows whether StyleForm changed the form.
            Using fenster As New Form With {.BackColor = Color.Red}
                File.WriteAllText(ini, "DESIGN=BUNT")
                ' An unknown design value turns styling off, and the form stays red.
                Assert.False(ModuleStyle.UseDesign())
                ModuleStyle.StyleForm(fenster)
                Assert.Equal(Color.Red, fenster.BackColor)

                File.WriteAllText(ini, "DESIGN=DUNKEL")
                Assert.True(ModuleStyle.UseBlackDesign())
                ModuleStyle.StyleForm(fenster)
                ' DUNKEL turns on the dark design, and StyleForm sets the form's back color to
                ' ModuleStyle.BackColor.
                Assert.Equal(ModuleStyle.BackColor, fenster.BackColor)

                File.WriteAllText(ini, "DESIGN=HELL")
                Assert.True(ModuleStyle.UseDesignHell())
                ' HELL is a design of its own and does not count as the dark one.
                Assert.False(ModuleStyle.UseBlackDesign())
            End Using
        Finally
            If vorher Is Nothing Then File.Delete(ini) Else File.WriteAllBytes(ini, vorher)
        End Try
    End Sub

End Class
