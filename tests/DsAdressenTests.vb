''' <summary>
''' Checks the typed address DataSets against the database. One test writes a new ofadressen row
''' with a fixed IDNR through its TableAdapter and reads it back by that IDNR. The other fills every
''' adapter of dsAdressen, dsAdressenProfil and dsStammdaten once and compares each table's column
''' count before and after. xUnit builds a new instance per test, so the constructor connects before
''' each one.
''' </summary>
Public Class DsAdressenTests

    Public Sub New()
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub OfadressenAdapter_WritesNewAddress_FillByIDNRReadsItBack()
        Const idnr As Integer = 905501
        ' Removes the row a previous run left, so the insert below cannot hit the existing key.
        TestDb.Execute("DELETE FROM ofadressen WHERE IDNR = @p0", idnr)
        Dim ds As New dsAdressen
        Dim da As New dsAdressenTableAdapters.ofadressenTableAdapter
        Dim dr = ds.ofadressen.NewofadressenRow
        dr.IDNR = idnr
        dr.Name = "Adressentest"
        dr.Vorname = "Anna"
        dr.Land = 43
        dr.PLZ = "1010"
        dr.AngelegtAn = New Date(2024, 3, 1)
        ds.ofadressen.Rows.Add(dr)

        ' Update returns the number of rows it wrote: the one added row becomes one INSERT.
        Assert.Equal(1, da.Update(ds.ofadressen))

        Dim dt As New dsAdressen.ofadressenDataTable
        ' A fresh table is filled, so the values checked below come from the database and not from
        ' the row written above.
        Assert.Equal(1, da.FillByIDNR(dt, idnr))
        Dim read = dt.FindByIDNR(idnr)
        Assert.Equal("Adressentest", read.Name)
        Assert.Equal("Anna", read.Vorname)
        Assert.Equal(43, read.Land)
        Assert.Equal(New Date(2024, 3, 1), read.AngelegtAn)
        ' Firma was never set, so it must arrive as database NULL.
        Assert.True(read.IsFirmaNull)
    End Sub

    <Fact>
    Public Sub EveryAdapter_FillsItsTable_WithTheTypedColumnsOnly()
        Dim a As New dsAdressen, p As New dsAdressenProfil, s As New dsStammdaten
        ' Each pair holds a table and the call that fills it, so the loop can read the column
        ' count before running the call. The profile adapter takes an extra argument, passed here
        ' as 1.
        Dim fills As New List(Of KeyValuePair(Of DataTable, Action)) From {
            Fill(a.ofadressen, Sub() Call New dsAdressenTableAdapters.ofadressenTableAdapter().Fill(a.ofadressen)),
            Fill(a._ofadressen_weitere, Sub() Call New dsAdressenTableAdapters.ofadressen_weitereTableAdapter().Fill(a._ofadressen_weitere)),
            Fill(a._ofadressen_settings, Sub() Call New dsAdressenTableAdapters.ofadressen_settingsTableAdapter().Fill(a._ofadressen_settings)),
            Fill(a._ofadressen_kundengruppen, Sub() Call New dsAdressenTableAdapters.ofadressen_kundengruppenTableAdapter().Fill(a._ofadressen_kundengruppen)),
            Fill(a._ofadressen_transportmethoden, Sub() Call New dsAdressenTableAdapters.ofadressen_transportmethodenTableAdapter().Fill(a._ofadressen_transportmethoden)),
            Fill(a._ofadressen_zahlungsbedingungen, Sub() Call New dsAdressenTableAdapters.ofadressen_zahlungsbedingungenTableAdapter().Fill(a._ofadressen_zahlungsbedingungen)),
            Fill(a._ofadressen_zahlungsmethoden, Sub() Call New dsAdressenTableAdapters.ofadressen_zahlungsmethodenTableAdapter().Fill(a._ofadressen_zahlungsmethoden)),
            Fill(a.grzahlungsmethode, Sub() Call New dsAdressenTableAdapters.grzahlungsmethodeTableAdapter().Fill(a.grzahlungsmethode)),
            Fill(a.ofAdressenliste, Sub() Call New dsAdressenTableAdapters.ofAdressenlisteTableAdapter().Fill(a.ofAdressenliste)),
            Fill(a.grzahlungsbedingung, Sub() Call New dsAdressenTableAdapters.grzahlungsbedingungTableAdapter().Fill(a.grzahlungsbedingung)),
            Fill(a.grtransportmethode, Sub() Call New dsAdressenTableAdapters.grtransportmethodeTableAdapter().Fill(a.grtransportmethode)),
            Fill(a.DataTable1, Sub() Call New dsAdressenTableAdapters.DataTable1TableAdapter().Fill(a.DataTable1)),
            Fill(p.ofadressen, Sub() Call New dsAdressenProfilTableAdapters.ofadressenTableAdapter().Fill(p.ofadressen)),
            Fill(p._ofadressen_profil, Sub() Call New dsAdressenProfilTableAdapters.ofadressen_profilTableAdapter().Fill(p._ofadressen_profil, 1)),
            Fill(s.grbanken, Sub() Call New dsStammdatenTableAdapters.grbankenTableAdapter().Fill(s.grbanken))
        }
        For Each f In fills
            Dim columns = f.Key.Columns.Count
            f.Value.Invoke()
            ' A query column without a typed column would have been added to the table.
            Assert.True(columns = f.Key.Columns.Count, f.Key.TableName)
        Next
    End Sub

    ''' <summary>
    ''' Pairs a table with its fill action; it only shortens the list entries above.
    ''' </summary>
    Private Shared Function Fill(ByVal table As DataTable, ByVal action As Action) As KeyValuePair(Of DataTable, Action)
        Return New KeyValuePair(Of DataTable, Action)(table, action)
    End Function

End Class
