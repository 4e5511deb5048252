Imports System.IO
Imports System.Reflection
Imports SyveMex

''' <summary>
''' Stock: locations (Lagerort), stock movements entered in Lagerbuchung and posted by Buchen, the EUR/LEV calculator.
''' </summary>
Public Class StockTests

    Public Sub New()
        ' Each test here needs the shared test database connection.
        TestDb.Verbinden()
    End Sub

    ''' <summary>Types the text into the article control and presses Return, as a barcode scanner does.</summary>
    Private Shared Sub ArtikelEintippen(ByVal control As ArtikelControl, ByVal text As String)
        ' The text is set first because the Return handler reads the combo box's text when it
        ' runs.
        control.ObjektComboBox.Text = text
        ' OnKeyDown is protected, so it is called through reflection to raise KeyDown as a real
        ' key press would.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control.ObjektComboBox, {New KeyEventArgs(Keys.Return)})
    End Sub

    Private Shared Function AktuellePosition(ByVal form As Lagerbuchung) As dsLager.lagerlagerbuchungRow
        ' The binding source's Current is a DataRowView; its Row is the typed row the form edits.
        Return CType(CType(form.LagerlagerbuchungBindingSource.Current, DataRowView).Row, dsLager.lagerlagerbuchungRow)
    End Function

    Private Shared Sub ArtikelAnlegen(ByVal artNr As Integer, ByVal ean As String, ByVal ekPreis As Double)
        TestDb.Execute("delete from grartikel where ArtNr = @p0", artNr)
        ' The values fill @p0 to @p3 in the order given.
        TestDb.Execute("insert into grartikel (ArtNr, EAN, Bezeichnung, EKPreis) values (@p0, @p1, @p2, @p3)", artNr, ean, "Stocktest " & artNr, ekPreis)
    End Sub

    <Fact>
    Public Sub Lagerort_NewLocationSavedByTheNavigator_IsInTheTable()
        TestDb.Execute("delete from `grartikel-lagerort` where LagerNr = 9711")

        Using form As New Lagerort()
            form.Show()
            ' The navigator's add button creates the new location row, which becomes the binding
            ' source's current item.
            form.ParentBindingNavigator.AddNewItem.PerformClick()
            Dim row = CType(CType(form.GrartikellagerortBindingSource.Current, DataRowView).Row, dsLager._grartikel_lagerortRow)
            row.LagerNr = 9711
            row.LagerOrt = "Stocktest Regal"
            ' The save button writes the row to the table, which the check after End Using reads
            ' back.
            form.BindingNavigatorSaveItem.PerformClick()
        End Using

        Assert.Equal("Stocktest Regal", TestDb.Scalar("select LagerOrt from `grartikel-lagerort` where LagerNr = 9711"))
    End Sub

    <Fact>
    Public Sub Lagerbuchung_LagerkostenPosition_ZeroesQuantityAndWeights_TakesPurchasePrice()
        ArtikelAnlegen(97121, "ST-97121", 4.25)
        ' A position saved before, which the new one must leave alone.
        TestDb.Execute("delete from lagerlagerbuchung where ArtNr = 97122")
        ' This stored position must not be changed by entering the new one.
        TestDb.Execute("insert into lagerlagerbuchung (Vorgangstyp, ArtNr, Stk, GewichtBrutto) values ('LE', 97122, 3, 7)")

        Using form As New Lagerbuchung()
            form.Show()
            ' The costs movement is picked before the position is inserted, so the new row gets
            ' the type LK.
            form.LagerkostenRadioButton.Checked = True
            form.ButtonPositionEinfuegen.PerformClick()
            Dim row = AktuellePosition(form)
            ' The new position is still Detached, not yet in the table.
            Assert.Equal(DataRowState.Detached, row.RowState)
            ' Non-zero values are set first, so the zeroing that follows the article scan can be
            ' seen.
            row.GewichtBrutto = 5
            row.GewichtNetto = 4
            row.GewichtTara = 1
            row.Einheiten = 2

            ' The EAN picks the article; for a costs position the quantity, weights and units go
            ' to 0 and the article's purchase price of 4.25 is taken over.
            ArtikelEintippen(form.ArtikelControl1, "ST-97121")

            Assert.Equal(97121, row.ArtNr)
            Assert.Equal("LK", row.Vorgangstyp)
            Assert.Equal(0.0, row.Stk)
            Assert.Equal(0.0, row.GewichtBrutto)
            Assert.Equal(0.0, row.GewichtNetto)
            Assert.Equal(0.0, row.GewichtTara)
            Assert.Equal(0.0, row.Einheiten)
            Assert.Equal(4.25, row.EKPreis)

            ' Rows with a null ArtNr are skipped first because the typed ArtNr getter throws on
            ' null; the stored position keeps its 3 pieces and weight of 7.
            Dim gespeichert = form.DsLager.lagerlagerbuchung.Single(Function(r) Not r.IsArtNrNull() AndAlso r.ArtNr = 97122)
            Assert.Equal(3.0, gespeichert.Stk)
            Assert.Equal(7.0, gespeichert.GewichtBrutto)
        End Using
        TestDb.Execute("delete from lagerlagerbuchung where ArtNr = 97122")
    End Sub

    <Fact>
    Public Sub Lagerbuchung_OpenedWithSavedPosition_GridShowsItAndTheNewOne()
        ' The table is emptied, so the grid can show only the one row inserted next.
        TestDb.Execute("delete from lagerlagerbuchung")
        TestDb.Execute("insert into lagerlagerbuchung (Vorgangstyp, ArtNr, Stk) values ('LE', 97123, 3)")

        Using form As New Lagerbuchung()
            form.Show()
            Dim grid = form.DataGridViewLagerLagerbuchung
            Assert.Equal(97123, CInt(Assert.Single(grid.Rows.Cast(Of DataGridViewRow)).Cells("ArtNrDataGridViewTextBoxColumn").Value))

            form.ButtonPositionEinfuegen.PerformClick()
            ' The inserted position appears in the grid next to the saved one before any save.
            Assert.Equal(2, grid.Rows.Count)
        End Using
        TestDb.Execute("delete from lagerlagerbuchung where ArtNr = 97123")
    End Sub

    <Fact>
    Public Sub Lagerbuchung_NettoEntered_TaraIsBruttoMinusNetto()
        Using form As New Lagerbuchung()
            form.Show()
            form.ButtonPositionEinfuegen.PerformClick()
            Dim row = AktuellePosition(form)
            row.GewichtBrutto = 12.5

            ' Tara is derived from brutto and netto: 12.5 − 10 = 2.5.
            form.GewichtNetto_TextBox.Text = "10"

            Assert.Equal(10.0, row.GewichtNetto)
            Assert.Equal(2.5, row.GewichtTara)
            ' The text box shows 2.5 formatted by the current culture, so the expected text is
            ' formatted the same way.
            Assert.Equal(2.5.ToString(), form.GewichtTarra_TextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Lagerbuchung_ScannedSerialNumber_ChoosesItsArticle_UnknownTextChangesNothing()
        ArtikelAnlegen(97141, "ST-97141", 1)
        ' A unique serial number keeps tracking rows left from earlier runs from matching.
        Dim seriennr = "ST-SN-" & Guid.NewGuid().ToString("N").Substring(0, 12)
        TestDb.Execute("insert into `grartikel-itemtrackinghistory` (ArtNr, SerienNrOriginal, Vorgangstyp) values (97141, @p0, 'LE')", seriennr)

        Using form As New Lagerbuchung()
            form.Show()
            form.ButtonPositionEinfuegen.PerformClick()
            Dim row = AktuellePosition(form)

            ' Text that merely contains the serial number matches nothing and leaves ArtNr null.
            ArtikelEintippen(form.ArtikelControl1, "ST-UNBEKANNT-" & seriennr)
            Assert.True(row.IsArtNrNull())

            ' The exact serial number finds its article through the tracking history and also
            ' fills the serial number field.
            ArtikelEintippen(form.ArtikelControl1, seriennr)
            Assert.Equal(97141, row.ArtNr)
            Assert.Equal(97141, form.ArtikelControl1.ArtNr)
            Assert.Equal(seriennr, row.Seriennr)
            Assert.Equal(seriennr, form.SerienNrOriginal_TextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Buchen_EingangAndAusgang_ChangeTheStock_LeaveMovementsAndTracking()
        Dim seriennr = "ST-SN-" & Guid.NewGuid().ToString("N").Substring(0, 12)
        TestDb.Execute("delete from `grartikel-lagerbestand` where ArtNr = 97131")
        TestDb.Execute("delete from `grartikel-lagerbewegung` where ArtNr = 97131")
        TestDb.Execute("insert into lagerlagerbuchung (Vorgangstyp, Vorgangsnummer, Datum, ArtNr, Stk, EKPreis, LagerOrt, Seriennr) values ('LE', 20240506, '2024-05-06', 97131, 5, 2.5, 9713, @p0)", seriennr)
        TestDb.Execute("insert into lagerlagerbuchung (Vorgangstyp, Vorgangsnummer, Datum, ArtNr, Stk, EKPreis, LagerOrt) values ('LA', 20240507, '2024-05-07', 97131, 2, 2.5, 9713)")

        ' The movement entered first adds 5 pieces and the second takes out 2 at location 9713, so
        ' the stock is 5 − 2 = 3.
        Buchen(False)

        Assert.Equal(3, CInt(TestDb.Scalar("select LagerBestand from `grartikel-lagerbestand` where ArtNr = 97131 and LagerOrt = 9713")))
        Assert.Equal(5, CInt(TestDb.Scalar("select Eingang from `grartikel-lagerbewegung` where ArtNr = 97131 and Vorgangstyp = 'LE'")))
        Assert.Equal(2, CInt(TestDb.Scalar("select Ausgang from `grartikel-lagerbewegung` where ArtNr = 97131 and Vorgangstyp = 'LA'")))
        ' Posting removes the posted positions from lagerlagerbuchung.
        Assert.Equal(0L, CLng(TestDb.Scalar("select count(*) from lagerlagerbuchung where ArtNr = 97131")))
        ' The serial number of the incoming movement is tracked afterwards and leads back to the
        ' article number, returned as a string.
        Assert.Equal("97131", GetArtNrNachSeriennummer(seriennr))
    End Sub

    <Fact>
    Public Sub Buchen_SerialNumberArticleWithoutOne_GetsTrackedSerialNumbersOnBarcodeLabels_OtherArticleKeepsItsLabel()
        ArtikelAnlegen(97151, "ST-97151", 1)
        ArtikelAnlegen(97152, "ST-97152", 1)
        ' Only 97151 requires serial numbers, and its tracking history is cleared, so it has none
        ' before posting.
        TestDb.Execute("update grartikel set Seriennummer = 1 where ArtNr = 97151")
        TestDb.Execute("delete from `grartikel-itemtrackinghistory` where ArtNr = 97151")
        ' The whole table is emptied, so Buchen posts only these two positions.
        TestDb.Execute("delete from lagerlagerbuchung")
        TestDb.Execute("insert into lagerlagerbuchung (Vorgangstyp, Vorgangsnummer, Datum, ArtNr, Stk, LagerOrt) values ('LE', 20240508, '2024-05-08', 97151, 2, 9715), ('LE', 20240508, '2024-05-08', 97152, 1, 9715)")
        Dim port As String = Path.GetTempFileName()
        Try
            IntraSell_DLL.Printing.ClassPrinter.PrinterPort = port

            ' With True the labels are printed to the port file set above.
            Buchen(True)

            Dim seriennummern As String() = CStr(TestDb.Scalar("select group_concat(SerienNrOriginal) from `grartikel-itemtrackinghistory` where ArtNr = 97151")).Split(","c)
            ' Two pieces give two distinct serial numbers, one per piece.
            Assert.Equal(2, seriennummern.Distinct().Count())
            Dim gedruckt As String = Text.Encoding.ASCII.GetString(File.ReadAllBytes(port))
            For Each seriennr As String In seriennummern
                Assert.Equal("97151", GetArtNrNachSeriennummer(seriennr))
                ' GS k 4: the serial number as a CODE39 barcode, up to NUL.
                Assert.Contains(ChrW(29) & "k" & ChrW(4) & seriennr & ChrW(0) & vbCrLf & "Stocktest 97151", gedruckt)
            Next
            ' Exactly two barcodes are printed, so 97152 gets none.
            Assert.Equal(2, gedruckt.Split({ChrW(29) & "k"}, StringSplitOptions.None).Length - 1)
            ' 97152 keeps a label with its EAN as text instead of a serial-number barcode.
            Assert.Contains(ChrW(29) & "!" & ChrW(17) & "ST-97152", gedruckt)
        Finally
            File.Delete(port)
        End Try
    End Sub

    <Fact>
    Public Sub Calculator_ConvertsBothWaysWithTheStoredRate_ElseWithTheDefault()
        ' The upsert works whether or not a rate row exists already.
        TestDb.Execute("insert into ofvars (Name, Wert) values ('KURS_EUR_LEV', '1955') on duplicate key update Wert = '1955'")

        Using form As New Form(), money As New TextBox With {.Text = "100"}, calculator As New Calculator()
            ' The calculator converts the value of the text box it is linked to and writes the
            ' result back into it.
            calculator.TextBoxMoney = money
            form.Controls.Add(money)
            form.Controls.Add(calculator)
            form.Show()

            ' 100 / 1.955 = 51.15, shown as whole euros.
            calculator.ButtonEur.PerformClick()
            Assert.Equal("51", money.Text)

            ' 51 * 1.955 = 99.705, rounded half to even.
            calculator.ButtonLv.PerformClick()
            ' The text is compared as a Decimal, so how the value is formatted does not matter.
            Assert.Equal(99.7D, CDec(money.Text))

            ' Without a stored rate the default is 1.995: 100 / 1.995 = 50.13.
            TestDb.Execute("delete from ofvars where Name = 'KURS_EUR_LEV'")
            ' The box is reset so the second conversion starts from 100 again.
            money.Text = "100"
            calculator.ButtonEur.PerformClick()
            Assert.Equal("50", money.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Lagerbuchung_LvOnThePrice_IsThePriceTheSaveStores()
        ' The table is emptied, so the scalar at the end reads the single position saved here.
        TestDb.Execute("insert into ofvars (Name, Wert) values ('KURS_EUR_LEV', '1956') on duplicate key update Wert = '1956'")
        TestDb.Execute("delete from lagerlagerbuchung")

        Using form As New Lagerbuchung()
            form.Show()
            form.ButtonPositionEinfuegen.PerformClick()
            form.Preis_NettoTextBox.Text = "100"
            ' The Lv button converts the entered price with the stored rate: 100 × 1.956 = 195.6,
            ' which becomes the position's purchase price.
            form.Calculator1.ButtonLv.PerformClick()
            form.BindingNavigatorSaveItem.PerformClick()
        End Using

        Assert.Equal(195.6, CDbl(TestDb.Scalar("select EKPreis from lagerlagerbuchung")))
        TestDb.Execute("delete from lagerlagerbuchung")
    End Sub

    <Fact>
    Public Sub Translate_English_TakesDictionaryTexts_UnknownTextsStay()
        ' Einbuchen is deleted and not inserted again, so it has no entry and must stay in German.
        TestDb.Execute("delete from ofdictionary where DEU in ('Bewegungsart', 'Einbuchen')")
        TestDb.Execute("insert into ofdictionary (DEU, ENG, BUL) values ('Bewegungsart', 'Movement', 'Движение')")

        ' Language 2 is English, the number SpracheFestlegen gives to ENG; the form translates its
        ' texts while loading.
        ModuleGlobals.Language = 2
        Try
            Using form As New Lagerbuchung()
                form.Show()
                Assert.Equal("Movement", form.GroupBoxBewegungsart.Text)
                Assert.Equal("Einbuchen", form.EinbuchenButton.Text)
            End Using
        Finally
            ' Restored in Finally so later tests see German texts again.
            ModuleGlobals.Language = 1
        End Try
    End Sub

End Class
