Imports MySql.Data.MySqlClient
Imports SyveMex
Imports SyveMex.dsAnrufeTableAdapters
Imports SyveMex.dsLieferantenTableAdapters

''' <summary>
''' The typed DataSets dsAnrufe, dsLieferanten and dsPreise on the shipped schema.
''' </summary>
Public Class DsAnrufeLieferantenTests

    ''' <summary>
    ''' Each test gets a new instance, so it connects first.
    ''' </summary>
    Public Sub New()
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub EveryAdapter_FillsItsTable()
        ' A GUID makes the mark unique per run, so the rows it tags can be found again among
        ' whatever the database already holds.
        Dim mark As String = "fill-" & Guid.NewGuid().ToString("N")
        ' The new IDNR, maximum plus one, is computed inside the INSERT; the row is then found
        ' again by its unique Firma.
        Execute("INSERT INTO ofadressen (IDNR, Firma) SELECT COALESCE(MAX(IDNR), 0) + 1, @p0 FROM ofadressen", mark)
        Dim adrNr As Integer = CInt(Scalar("SELECT IDNR FROM ofadressen WHERE Firma = @p0", mark))
        ' A call linked to that address, tagged in Notizen, with NAnruf and Angebot set so the
        ' list row can be checked below.
        Execute("INSERT INTO ofanrufe (AdrNr, Notizen, NAnruf, Angebot) VALUES (@p0, @p1, 'morgen', 1)", adrNr, mark)

        Dim anrufe As New dsAnrufe()
        Dim lieferanten As New dsLieferanten()
        ' Keyed by table name so a failing fill names its adapter in the assertion message.
        Dim fills As New Dictionary(Of String, Func(Of Integer)) From {
            {"ofadressen", Function() New ofadressenTableAdapter().Fill(anrufe.ofadressen)},
            {"ofanrufe", Function() New ofanrufeTableAdapter().Fill(anrufe.ofanrufe)},
            {"ofmitarbeiter", Function() New ofmitarbeiterTableAdapter().Fill(anrufe.ofmitarbeiter)},
            {"Anrufliste", Function() New AnruflisteTableAdapter().Fill(anrufe.Anrufliste)},
            {"oftermine", Function() New oftermineTableAdapter().Fill(anrufe.oftermine)},
            {"lieferantenadressen", Function() New lieferantenadressenTableAdapter().Fill(lieferanten.lieferantenadressen)},
            {"lieferantenanrufe", Function() New lieferantenanrufeTableAdapter().Fill(lieferanten.lieferantenanrufe)},
            {"lieferantenartikel-preise", Function() New lieferantenartikel_preiseTableAdapter().Fill(lieferanten._lieferantenartikel_preise)}}
        For Each fill In fills
            ' Record.Exception captures a throw so the message can name the table and the error.
            Dim ex As Exception = Record.Exception(Sub() fill.Value.Invoke())
            Assert.True(ex Is Nothing, fill.Key & ": " & If(ex Is Nothing, "", ex.Message))
        Next

        ' The list joins the call with its address.
        Dim found() As DataRow = anrufe.Anrufliste.Select("Notizen = '" & mark & "'")
        Assert.Equal(1, found.Length)
        Dim listed = CType(found(0), dsAnrufe.AnruflisteRow)
        Assert.Equal(mark, listed.Firma)
        Assert.Equal("morgen", listed.NAnruf)
        Assert.True(listed.Angebot)
        ' Archiviert was left out of the insert and must read back as false.
        Assert.False(listed.Archiviert)
    End Sub

    <Fact>
    Public Sub Ofanrufe_UpdateInsertsChangesAndDeletes()
        Dim mark As String = "anruf-" & Guid.NewGuid().ToString("N")
        Dim ds As New dsAnrufe()
        Dim adapter As New ofanrufeTableAdapter()
        Dim row = ds.ofanrufe.NewofanrufeRow()
        row.Notizen = mark
        row.Wettbewerb = "keiner"
        ds.ofanrufe.AddofanrufeRow(row)
        ' AnrufNr is not set on the row; the database assigns it, so the key is looked up through
        ' the mark.
        Assert.Equal(1, adapter.Update(ds))
        Dim anrufNr As Integer = CInt(Scalar("SELECT AnrufNr FROM ofanrufe WHERE Notizen = @p0", mark))
        Assert.Equal("keiner", Scalar("SELECT Wettbewerb FROM ofanrufe WHERE AnrufNr = @p0", anrufNr))

        ' A new DataSet makes the row under test come from the table.
        ds = New dsAnrufe()
        adapter.Fill(ds.ofanrufe)
        Dim loaded = ds.ofanrufe.FindByAnrufNr(anrufNr)
        Assert.Equal(mark, loaded.Notizen)
        Assert.True(loaded.IsAdrNrNull())
        loaded.Verrechnung = True
        ' Rows from Fill start unchanged; setting Verrechnung marks this one modified, so Update
        ' sends exactly one UPDATE.
        Assert.Equal(1, adapter.Update(ds.ofanrufe))
        Assert.True(CBool(Scalar("SELECT Verrechnung FROM ofanrufe WHERE AnrufNr = @p0", anrufNr)))

        ' Delete only marks the row; the DELETE reaches the table in the next Update.
        loaded.Delete()
        Assert.Equal(1, adapter.Update(ds.ofanrufe))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM ofanrufe WHERE AnrufNr = @p0", anrufNr)))
    End Sub

    <Fact>
    Public Sub Lieferantenadressen_UpdateInsertsAndChanges()
        ' Twenty hex digits of the GUID, so the mark is 25 characters long.
        Dim mark As String = "lief-" & Guid.NewGuid().ToString("N").Substring(0, 20)
        Dim ds As New dsLieferanten()
        Dim adapter As New lieferantenadressenTableAdapter()
        Dim row = ds.lieferantenadressen.NewlieferantenadressenRow()
        ' The key is supplied by the test: one above the current maximum.
        row.IDNR = CInt(Scalar("SELECT COALESCE(MAX(IDNR), 0) + 1 FROM lieferantenadressen"))
        row.Firma = mark
        row.Ort = "Wien"
        ds.lieferantenadressen.AddlieferantenadressenRow(row)
        Assert.Equal(1, adapter.Update(ds.lieferantenadressen))

        ds = New dsLieferanten()
        adapter.Fill(ds.lieferantenadressen)
        Dim loaded = ds.lieferantenadressen.FindByIDNR(row.IDNR)
        Assert.Equal(mark, loaded.Firma)
        Assert.True(loaded.IsTelNull())
        loaded.Tel = "01 234"
        Assert.Equal(1, adapter.Update(ds))
        Assert.Equal("01 234", Scalar("SELECT Tel FROM lieferantenadressen WHERE IDNR = @p0", row.IDNR))
    End Sub

    <Fact>
    Public Sub Preise_VkPreisPerSelectionFillsTypedTable()
        ' A free article number, one above the maximum; the EAN is derived from it, so it differs
        ' per article.
        Dim artNr As Integer = CInt(Scalar("SELECT COALESCE(MAX(ArtNr), 0) + 1 FROM grartikel"))
        Execute("INSERT INTO grartikel (ArtNr, EAN, Bezeichnung) VALUES (@p0, @p1, @p2)", artNr, "EAN" & artNr, "Preis-Test")
        Execute("INSERT INTO `grartikel-vkpreisperselection` (ArtNr, PreislisteName, VKPreis, StkAb) VALUES (@p0, 'Zustellung', 12.5, 3)", artNr)

        Dim ds As New dsPreise()
        ' A plain MySqlDataAdapter fills the typed table with its own query; the LEFT JOIN adds
        ' each price row's article EAN and names.
        Using conn As New MySqlConnection(ConnectionString)
            Dim cmd As New MySqlCommand("SELECT v.Id, v.Datum, v.VKPreis, v.AufschlagVKPreis, v.AufschlagEKPreis, v.PreislisteName, v.ArtKatNr, v.ArtNr, v.IDNR, v.StkAb, g.EAN, g.Bezeichnung, g.Bezeichnung1, g.Beschreibung FROM `grartikel-vkpreisperselection` v LEFT JOIN grartikel g ON g.ArtNr = v.ArtNr WHERE v.ArtNr = @artNr", conn)
            cmd.Parameters.AddWithValue("@artNr", artNr)
            Assert.Equal(1, New MySqlDataAdapter(cmd).Fill(ds._grartikel_vkpreisperselection))
        End Using

        Dim row As dsPreise._grartikel_vkpreisperselectionRow = ds._grartikel_vkpreisperselection(0)
        Assert.Equal(12.5D, row.VKPreis)
        Assert.Equal(3, row.StkAb)
        Assert.Equal("Zustellung", row.PreislisteName)
        Assert.Equal("Preis-Test", row.Bezeichnung)
        ' Datum was left out of the insert, so it reads back as NULL.
        Assert.True(row.IsDatumNull())
    End Sub

End Class
