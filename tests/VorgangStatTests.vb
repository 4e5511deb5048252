''' <summary>
''' Sales statistics: VorgangStat on VorgangListe.
''' </summary>
Public Class VorgangStatTests

    Public Sub New()
        ' Only connects: this test removes its own rows in its Finally block and does not empty
        ' any table.
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub VorgangStat_ShowsSalesFromDatumVon_FilterNarrowsAndEmptyFilterShowsAll()
        Dim datum As New Date(2025, 3, 10)
        ' Insert ignore because the type row may already exist; it is also not deleted afterwards.
        TestDb.Execute("insert ignore into buchvorgangtyp (Typ, Bezeichnung) values ('AR', 'Rechnung')")
        TestDb.Execute("insert into ofadressen (IDNR, Firma) values (97201, 'Statistik Test')")
        TestDb.Execute("insert into `ofadressen-settings` (IDNR, Kundengruppe) values (97201, 'Handel')")
        TestDb.Execute("insert into `grartikel-kategorien` (ArtKatNr, Name) values (97201, 'Statistik')")
        For Each artNr As Integer In {97201, 97202}
            TestDb.Execute("insert into grartikel (ArtNr, EAN, Bezeichnung, ArtKatNr) values (@p0, @p1, 'Artikel', 97201)", artNr, "S" & artNr)
            ' Article 97201 gets datum itself and 97202 gets the day before, so only 97201 falls
            ' on or after DatumVon.
            TestDb.Execute("insert into buchvorgang (Nummer, Typ, KundNr, Datum) values (@p0, 'AR', 97201, @p1)", artNr, datum.AddDays(97201 - artNr))
            TestDb.Execute("insert into `buchvorgang-artikel` (Nummer, Typ, ArtNr, Stk, Preis_Netto, Bezeichnung) values (@p0, 'AR', @p0, 1, 5, 'Artikel')", artNr)
        Next
        Try
            Using form As New SyveMex.VorgangStat
                form.DatumVon.Value = datum
                form.Show()
                Dim verkauf As DataRow() = form.DsVorgaenge.buchVorgangArtikelVerkauf.Select("EAN in ('S97201', 'S97202')")
                ' The day-before sale of 97202 is left out by DatumVon, so only S97201 comes back.
                Assert.Equal("S97201", Assert.Single(verkauf)("EAN"))

                ' What the grid shows: every loaded row, and no empty new row.
                Dim zeilen As Func(Of Integer) = Function() form.BuchVorgangArtikelVerkaufDataGridView.Rows.Count
                ' Counts every loaded row, including sales already in the database, so the test
                ' does not depend on a fixed total.
                Dim alle As Integer = form.DsVorgaenge.buchVorgangArtikelVerkauf.Count
                Assert.Equal(alle, zeilen())
                ' The filter is an expression on the loaded columns; it narrows the grid to the
                ' one test row.
                form.FilterTextBox.Text = "EAN = 'S97201'"
                form.FilterButton.PerformClick()
                Assert.Equal(1, zeilen())
                ' An empty filter brings back every loaded row.
                form.FilterTextBox.Text = ""
                form.FilterButton.PerformClick()
                Assert.Equal(alle, zeilen())
            End Using
        Finally
            ' Rows are removed in reverse order of insertion, with the article lines first and the
            ' address last, so no row is deleted while rows that refer to it still exist.
            TestDb.Execute("delete from `buchvorgang-artikel` where Typ = 'AR' and Nummer in (97201, 97202)")
            TestDb.Execute("delete from buchvorgang where Typ = 'AR' and Nummer in (97201, 97202)")
            TestDb.Execute("delete from grartikel where ArtNr in (97201, 97202)")
            TestDb.Execute("delete from `grartikel-kategorien` where ArtKatNr = 97201")
            TestDb.Execute("delete from `ofadressen-settings` where IDNR = 97201")
            TestDb.Execute("delete from ofadressen where IDNR = 97201")
        End Try
    End Sub

End Class
