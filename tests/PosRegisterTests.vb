Imports System.IO

''' <summary>
''' The program's POS printing and cash-register routines (ModulePOSPrinter) on the stand-in register.
''' </summary>
Public Class PosRegisterTests

    Public Sub New()
        ' Every test in this class needs the shared test database connection.
        TestDb.Verbinden()
    End Sub

    <Fact>
    Public Sub RegKassaUeberleitung_FillsThePrintFileFromTheDocument_AFreeItemToo()
        TestDb.Execute("delete from buchvorgang where Typ = 'AR' and Nummer = 97101")
        TestDb.Execute("delete from `buchvorgang-artikel` where Typ = 'AR' and Nummer = 97101")
        ' All three tables are cleared for these numbers first, so reruns start from the same
        ' rows.
        TestDb.Execute("delete from grartikel where ArtNr in (97101, 97102)")
        TestDb.Execute("insert into grartikel (ArtNr, Bezeichnung, Beschreibung) values (97101, 'Pizza', 'mit Käse'), (97102, 'Wasser', 'gratis')")
        TestDb.Execute("insert into buchvorgang (Typ, Nummer, KundNr, Datum, SummeBrutto) values ('AR', 97101, 0, '2026-12-01 12:00:00', 24)")
        ' Two pizzas at a gross price of 12 give the document's SummeBrutto of 24; the water, with
        ' a price of 0, is the free item.
        TestDb.Execute("insert into `buchvorgang-artikel` (Typ, Nummer, ArtNr, Bezeichnung, Stk, Preis_Netto, Preis_Brutto) values ('AR', 97101, 97101, 'Pizza', 2, 10, 12), ('AR', 97101, 97102, 'Wasser', 1, 0, 0)")
        Dim druckdatei As String = Path.GetTempFileName()
        ' The temporary file serves as the print template; RegKassaUeberleitung fills in its
        ' placeholders in place.
        File.WriteAllText(druckdatei, "Beleg [QRCODE_TEXT]|[QRCODE]|[Bemerkung]")
        Try
            SyveMex.ModulePOSPrinter.RegKassaUeberleitung("AR", 97101, druckdatei)

            ' The expected signature carries the document number 97101 and the gross sum of 24
            ' with two decimals.
            Dim signatur As String = "KASSE1_97101_2026-12-01T12:00:00_24.00_0.00_0.00_0.00_0.00"
            ' Both QR placeholders are replaced by the same signature text, and the remark
            ' placeholder by nothing.
            Assert.Equal("Beleg " & signatur & "|" & signatur & "|", File.ReadAllText(druckdatei))
        Finally
            File.Delete(druckdatei)
        End Try
    End Sub

    <Fact>
    Public Sub Monatsbeleg_OfTheRegister_BecomesAClosedARDocument()
        Using main As New Form
            main.Show()
            ' Opened twice, the administration still makes one document of the receipt.
            SyveMex.ModulePOSPrinter.KassaVerwaltung(main)
            SyveMex.ModulePOSPrinter.KassaVerwaltung(main)
            ' Both opened windows are found by their caption.
            Dim verwaltung As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Kassaverwaltung").ToList()
            ' The first control of the newest window is the button that creates the month receipt.
            TestDb.MitMeldungenSchliessen(Sub() CType(verwaltung.Last().Controls(0), Button).PerformClick())
            verwaltung.ForEach(Sub(f) f.Close())
        End Using

        ' Registrierkassa.journal is read from the current directory; the second
        ' underscore-separated field of its last line is the receipt number, as in the signature
        ' above.
        Dim nummer As Long = CLng(File.ReadAllLines("Registrierkassa.journal").Last().Split("_"c)(1))
        ' Exactly one row must exist, so the second window did not produce a second document for
        ' the receipt.
        Assert.Equal(1L, TestDb.Scalar("select count(*) from buchvorgang where Typ = 'AR' and Nummer = @p0 and Abgeschlossen = 1 and KundNr = 0", nummer))
        TestDb.Execute("delete from buchvorgang where Typ = 'AR' and Nummer = @p0", nummer)

        ' A receipt with an empty remark is no month receipt.
        TestDb.Execute("delete from buchvorgang where Typ = 'AR' and Nummer = 97103")
        Dim beleg As New Registrierkassa.Model.Beleg With {.Datum = Now, .FortlaufendeNummer = 97103, .Bemerkung = ""}
        ' BelegErstellt is called directly with no sender, as the register would raise it.
        TestDb.MitMeldungenSchliessen(Sub() SyveMex.ModulePOSPrinter.BelegErstellt(Nothing, New Registrierkassa.BelegEventArgs(beleg)))
        ' The empty remark leaves the table without a row for 97103.
        Assert.Equal(0L, TestDb.Scalar("select count(*) from buchvorgang where Typ = 'AR' and Nummer = 97103"))
    End Sub

    <Fact>
    Public Sub PrintLogo_SendsTheRasterOfVorlagenLogoToThePrinter()
        Dim port As String = Path.GetTempFileName()
        Try
            IntraSell_DLL.Printing.ClassPrinter.PrinterPort = port
            SyveMex.ModulePOSPrinter.PrintLogo()

            ' GS v 0, mode 0, 12 bytes a row, 48 rows: the 96 x 48 pixels of vorlagen/logo.png.
            Dim daten As Byte() = File.ReadAllBytes(port)
            Assert.Equal(New Byte() {29, 118, 48, 0, 12, 0, 48, 0}, daten.Take(8).ToArray())
            Assert.Equal(8 + 12 * 48, daten.Length)
        Finally
            File.Delete(port)
        End Try
    End Sub

    <Fact>
    Public Sub SqlToText_ReadsTheRowsOfTheQuery_UpToMaxPrintRows()
        Assert.Equal("a" & Environment.NewLine & "b" & Environment.NewLine, SyveMex.ModulePOSPrinter.SqlToText("select 'a' union all select 'b' union all select 'c'", 2))
    End Sub

End Class
