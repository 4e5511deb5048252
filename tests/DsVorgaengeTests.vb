''' <summary>
''' dsVorgaenge and its TableAdapters on the shipped schema. Documents get numbers of their own, so the tests
''' run beside others on one database.
''' </summary>
Public Class DsVorgaengeTests

    ''' <summary>
    ''' One shared generator gives each test a random document number or key between 100000000 and
    ''' 2000000000.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()

    Public Sub New()
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub BuchvorgangAdapter_WritesDocument_FillReadsItBack_UpdateAndDeleteReachTheTable()
        Dim nummer As Integer = Rnd.Next(100000000, 2000000000)
        ' INSERT IGNORE makes sure document type AR exists and is silently skipped when it already
        ' does.
        TestDb.Execute("INSERT IGNORE INTO buchvorgangtyp (Typ, Bezeichnung) VALUES ('AR', 'Rechnung')")
        Try
            ' As the register's month receipt is stored: only these columns set, the flags default to false.
            Dim ds As New dsVorgaenge
            Dim row As dsVorgaenge.buchvorgangRow = ds.buchvorgang.NewRow
            row.KundNr = 0
            row.Typ = "AR"
            row.Nummer = nummer
            row.Datum = New Date(2024, 3, 1, 10, 30, 0)
            row.MitarbeiterNr = 7
            row.Abgeschlossen = True
            ds.buchvorgang.AddbuchvorgangRow(row)
            Assert.Equal(1, New dsVorgaengeTableAdapters.buchvorgangTableAdapter().Update(ds))

            Dim ta As New dsVorgaengeTableAdapters.buchvorgangTableAdapter
            Dim read As New dsVorgaenge
            ta.Fill(read.buchvorgang)
            ' The key is the pair of number and type, so this finds exactly the row written.
            Dim back As dsVorgaenge.buchvorgangRow = read.buchvorgang.FindByNummerTyp(nummer, "AR")
            Assert.Equal(New Date(2024, 3, 1, 10, 30, 0), back.Datum)
            Assert.Equal(7, back.MitarbeiterNr)
            Assert.True(back.Abgeschlossen)
            Assert.False(back.Bezahlt)
            ' SummeBrutto was never set and must read back as NULL.
            Assert.True(back.IsSummeBruttoNull)

            back.Bezahlt = True
            ' Setting Bezahlt marks the filled row modified, so Update sends one UPDATE; the
            ' database holds the flag as 1.
            Assert.Equal(1, ta.Update(read))
            Assert.Equal(1, Convert.ToInt32(TestDb.Scalar("SELECT Bezahlt FROM buchvorgang WHERE Typ = 'AR' AND Nummer = @p0", nummer)))

            back.Delete()
            ' Delete marks the row; the next Update removes it from the table.
            Assert.Equal(1, ta.Update(read))
            Assert.Equal(0, Convert.ToInt32(TestDb.Scalar("SELECT COUNT(*) FROM buchvorgang WHERE Typ = 'AR' AND Nummer = @p0", nummer)))
        Finally
            ' Removes the document if an assertion stopped the test before the delete above.
            TestDb.Execute("DELETE FROM buchvorgang WHERE Typ = 'AR' AND Nummer = @p0", nummer)
        End Try
    End Sub

    <Fact>
    Public Sub ArtikelVerkaufAdapter_Fill_ReturnsSalesFromTheDateOnAndNoneBefore()
        ' One random key serves as address IDNR, category, article number and document number, so
        ' the rows link to each other and cleanup finds them all.
        Dim key As Integer = Rnd.Next(100000000, 2000000000)
        Dim ean As String = "T" & key
        TestDb.Execute("INSERT IGNORE INTO buchvorgangtyp (Typ, Bezeichnung) VALUES ('AR', 'Rechnung')")
        Try
            TestDb.Execute("INSERT INTO ofadressen (IDNR, Firma) VALUES (@p0, 'Verkauf Test')", key)
            TestDb.Execute("INSERT INTO `ofadressen-settings` (IDNR, Kundengruppe) VALUES (@p0, 'Handel')", key)
            TestDb.Execute("INSERT INTO `grartikel-kategorien` (ArtKatNr, Name) VALUES (@p0, 'Werkzeug')", key)
            TestDb.Execute("INSERT INTO grartikel (ArtNr, EAN, Bezeichnung, ArtKatNr) VALUES (@p0, @p1, 'Hammer', @p0)", key, ean)
            ' The document is dated 10 May 2024 and belongs to the test address.
            TestDb.Execute("INSERT INTO buchvorgang (Nummer, Typ, KundNr, Datum) VALUES (@p0, 'AR', @p0, '2024-05-10')", key)
            ' One line selling 3 of the article at net price 10.
            TestDb.Execute("INSERT INTO `buchvorgang-artikel` (Nummer, Typ, ArtNr, Stk, Preis_Netto, Bezeichnung) VALUES (@p0, 'AR', @p0, 3, 10, 'Hammer')", key)

            Dim ta As New dsVorgaengeTableAdapters.buchVorgangArtikelVerkaufTableAdapter
            Dim table As New dsVorgaenge.buchVorgangArtikelVerkaufDataTable
            ' Filled from 10 May 2024, the document's own date, so its sale is included.
            ta.Fill(table, New Date(2024, 5, 10))
            Dim sale As dsVorgaenge.buchVorgangArtikelVerkaufRow = Assert.Single(table.Select("EAN = '" & ean & "'"))
            Assert.Equal(key, sale.Nummer)
            Assert.Equal("Werkzeug", sale.Kategorie)
            Assert.Equal("Verkauf Test", sale.Kunde)
            Assert.Equal("Handel", sale.Kundengruppe)
            ' The year and month come from the document date 2024-05-10.
            Assert.Equal(2024, sale.JahrUmsatz)
            Assert.Equal(5, sale.MonatUmsatz)
            Assert.Equal(3D, sale.Stk)

            ' From 11 May the same sale falls before the start date and is left out.
            ta.Fill(table, New Date(2024, 5, 11))
            Assert.Empty(table.Select("EAN = '" & ean & "'"))
        Finally
            ' Lines go before their document and the article, settings before the address: the
            ' reverse of the insert order.
            TestDb.Execute("DELETE FROM `buchvorgang-artikel` WHERE Typ = 'AR' AND Nummer = @p0", key)
            TestDb.Execute("DELETE FROM buchvorgang WHERE Typ = 'AR' AND Nummer = @p0", key)
            TestDb.Execute("DELETE FROM grartikel WHERE ArtNr = @p0", key)
            TestDb.Execute("DELETE FROM `grartikel-kategorien` WHERE ArtKatNr = @p0", key)
            TestDb.Execute("DELETE FROM `ofadressen-settings` WHERE IDNR = @p0", key)
            TestDb.Execute("DELETE FROM ofadressen WHERE IDNR = @p0", key)
        End Try
    End Sub

    <Fact>
    Public Sub EveryAdapter_FillsOnTheSchema()
        Dim ds As New dsVorgaenge
        Dim fills() As Func(Of Integer) = {
            Function() New dsVorgaengeTableAdapters.buchvorgangtypTableAdapter().Fill(ds.buchvorgangtyp),
            Function() New dsVorgaengeTableAdapters.grartikelTableAdapter().Fill(ds.grartikel),
            Function() New dsVorgaengeTableAdapters.buchvorgangTableAdapter().Fill(ds.buchvorgang),
            Function() New dsVorgaengeTableAdapters.buchVorgangArtikelVerkaufTableAdapter().Fill(ds.buchVorgangArtikelVerkauf, New Date(2000, 1, 1))}
        ' A fill throws when a query does not match the schema or the rows break the table's constraints.
        For Each fill As Func(Of Integer) In fills
            fill.Invoke()
        Next
        ' The scalar query runs only to prove it executes; its result is not checked.
        Call New dsVorgaengeTableAdapters.buchVorgangListeQuery().ScalarQuery()
    End Sub

End Class
