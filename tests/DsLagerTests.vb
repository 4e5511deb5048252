Imports SyveMex.dsLagerTableAdapters

Public Class DsLagerTests

    Public Sub New()
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub Lagerort_WrittenThroughUpdate_IsReadBackByFill()
        ' Clears the row an earlier run left so Add below can reuse the fixed LagerNr 9601.
        Execute("DELETE FROM `grartikel-lagerort` WHERE LagerNr = @p0", 9601)
        Dim adapter As New grartikel_lagerortTableAdapter()
        Dim ds As New SyveMex.dsLager()
        Dim row = ds._grartikel_lagerort.Add_grartikel_lagerortRow(9601, "Regal 9601", 1)
        ' The first Update inserts the row and marks it unchanged, so the second Update sends the
        ' edits below as an UPDATE.
        adapter.Update(ds)
        row.LagerOrt = "Keller 9601"
        row.SetMandantNrNull()
        adapter.Update(ds)

        ' A separate DataSet, so the row checked is read from the table and not the edited object.
        Dim back As New SyveMex.dsLager()
        adapter.Fill(back._grartikel_lagerort)
        Dim found = back._grartikel_lagerort.FindByLagerNr(9601)
        Assert.Equal("Keller 9601", found.LagerOrt)
        Assert.True(found.IsMandantNrNull())
    End Sub

    <Fact>
    Public Sub Lagerbuchung_WithSeriennrAndNoVorgangsnummer_RoundTrips()
        ' A GUID slice gives each run its own serial, found again with a Select filter.
        Dim seriennr = "SN-DSLAGER-" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim adapter As New lagerlagerbuchungTableAdapter()
        Dim ds As New SyveMex.dsLager()
        Dim row = ds.lagerlagerbuchung.NewlagerlagerbuchungRow()
        row.Vorgangstyp = "LE"
        row.Datum = New Date(2024, 5, 6)
        row.Stk = 2
        row.Seriennr = seriennr
        ' Vorgangsnummer is left unset; the row must still be written and read back with it NULL.
        ds.lagerlagerbuchung.AddlagerlagerbuchungRow(row)
        adapter.Update(ds)

        Dim back As New SyveMex.dsLager()
        adapter.Fill(back.lagerlagerbuchung)
        ' Assert.Single fails if the serial matched no row or several.
        Dim found As SyveMex.dsLager.lagerlagerbuchungRow = Assert.Single(back.lagerlagerbuchung.Select("Seriennr = '" & seriennr & "'"))
        Assert.True(found.IsVorgangsnummerNull())
        Assert.Equal("LE", found.Vorgangstyp)
        Assert.Equal(2.0, found.Stk)
    End Sub

    <Fact>
    Public Sub EveryAdapter_FillsOnTheSchema()
        Dim ds As New SyveMex.dsLager()
        Dim fills As New List(Of Func(Of Integer)) From {
            Function() New grartikelTableAdapter().Fill(ds.grartikel),
            Function() New grartikel_lagerbestandTableAdapter().Fill(ds._grartikel_lagerbestand),
            Function() New grartikel_lagerbewegungTableAdapter().Fill(ds._grartikel_lagerbewegung),
            Function() New grartikel_lagerortTableAdapter().Fill(ds._grartikel_lagerort),
            Function() New lagerlagerbuchungTableAdapter().Fill(ds.lagerlagerbuchung),
            Function() New grartikel_itemtrackinghistoryTableAdapter().Fill(ds._grartikel_itemtrackinghistory),
            Function() New lagerArtikelLagerbestandTableAdapter().Fill(ds.lagerArtikelLagerbestand)}
        For Each fill In fills
            ' Any non-negative count passes; the check is that each fill runs without throwing on
            ' the schema.
            Assert.True(fill() >= 0)
        Next
    End Sub

End Class
