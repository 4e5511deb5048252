Imports SyveMex
Imports SyveMex.dsArtikelTableAdapters

''' <summary>
''' dsArtikel on the shipped schema: the article list Lagerbuchung loads, and every adapter of the DataSet.
''' </summary>
Public Class DsArtikelTests

    ''' <summary>
    ''' A fixed article number that the test deletes before inserting and again in Finally.
    ''' </summary>
    Private Const ArtNr As Integer = 907001

    Public Sub New()
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub ArtikellisteFillListsTheArticle()
        ' Clears a leftover row from an aborted run so the INSERT below does not collide on the
        ' key.
        TestDb.Execute("DELETE FROM grartikel WHERE ArtNr = @p0", ArtNr)
        TestDb.Execute("INSERT INTO grartikel (ArtNr, EAN, Bezeichnung, PreisATS, PreisATS_Brutto) VALUES (@p0, 'DSART-907001', 'Testartikel dsArtikel', 0, 0)", ArtNr)
        Try
            Dim ds As New dsArtikel()
            ' Turns off the DataSet's unique and foreign-key checks while only one of its tables
            ' is filled.
            ds.EnforceConstraints = False
            Dim n As Integer = New grArtikellisteTableAdapter().Fill(ds.grArtikelliste)

            ' Fill returns the rows it loaded; the table started empty, so the two counts agree.
            Assert.Equal(n, ds.grArtikelliste.Count)
            Dim row As dsArtikel.grArtikellisteRow = ds.grArtikelliste.FindByArtNr(ArtNr)
            Assert.NotNull(row)
            ' The list column joins EAN and Bezeichnung with one space: 'DSART-907001' and
            ' 'Testartikel dsArtikel' give the string checked here.
            Assert.Equal("DSART-907001 Testartikel dsArtikel", row.EANBezeichung)
            ' No category was given in the insert, so Kategorie reads NULL.
            Assert.True(row.IsKategorieNull())
        Finally
            ' Removes the row even when an assertion above failed.
            TestDb.Execute("DELETE FROM grartikel WHERE ArtNr = @p0", ArtNr)
        End Try
    End Sub

    <Fact>
    Public Sub EveryAdapterFillsItsTable()
        Dim ds As New dsArtikel()
        ds.EnforceConstraints = False
        ' Keyed by the table itself so the loop can read its columns and rows around each fill.
        Dim fills As New Dictionary(Of DataTable, Func(Of Integer)) From {
            {ds.grartikel, Function() New grartikelTableAdapter().Fill(ds.grartikel)},
            {ds._grartikel_kategorien, Function() New grartikel_kategorienTableAdapter().Fill(ds._grartikel_kategorien)},
            {ds._grartikel_einheiten, Function() New grartikel_einheitenTableAdapter().Fill(ds._grartikel_einheiten)},
            {ds._grartikel_htmlinfo, Function() New grartikel_htmlinfoTableAdapter().Fill(ds._grartikel_htmlinfo)},
            {ds._grartikel_itemtrackinghistory, Function() New grartikel_itemtrackinghistoryTableAdapter().Fill(ds._grartikel_itemtrackinghistory)},
            {ds._grartikel_kategorien_verwandte, Function() New grartikel_kategorien_verwandteTableAdapter().Fill(ds._grartikel_kategorien_verwandte)},
            {ds._grartikel_keywords, Function() New grartikel_keywordsTableAdapter().Fill(ds._grartikel_keywords)},
            {ds._grartikel_keywordstoproducts, Function() New grartikel_keywordstoproductsTableAdapter().Fill(ds._grartikel_keywordstoproducts)},
            {ds._grartikel_staffelpreise, Function() New grartikel_staffelpreiseTableAdapter().Fill(ds._grartikel_staffelpreise)},
            {ds._grartikel_vertriebskosten, Function() New grartikel_vertriebskostenTableAdapter().Fill(ds._grartikel_vertriebskosten)},
            {ds._grartikel_verwandteartikel, Function() New grartikel_verwandteartikelTableAdapter().Fill(ds._grartikel_verwandteartikel)},
            {ds._grartikel_vkpreisperselection, Function() New grartikel_vkpreisperselectionTableAdapter().Fill(ds._grartikel_vkpreisperselection)},
            {ds.grArtikelliste, Function() New grArtikellisteTableAdapter().Fill(ds.grArtikelliste)}}

        For Each fill In fills
            Dim columns As Integer = fill.Key.Columns.Count
            ' Each table starts empty, so the count Fill returns must equal the rows it holds
            ' afterwards.
            Assert.Equal(fill.Value.Invoke(), fill.Key.Rows.Count)
            ' The schema's columns are the DataTable's own: Fill added none.
            Assert.Equal(columns, fill.Key.Columns.Count)
        Next
    End Sub

End Class
