Imports IntraSell_DLL.Printing
Imports MySql.Data.MySqlClient

''' <summary>
''' Stock: purchase prices, serial numbers and the posting of the positions entered in Lagerbuchung.
''' </summary>
Public Module ModuleLager

    ''' <summary>The article's purchase price (grArtikel.EKPreis), standardPreis when it has none.</summary>
    Public Function getEinstandsPreis(ByVal ArtNr As Integer, ByVal standardPreis As Double) As Double
        Dim cmd As New MySqlCommand("select EKPreis from grArtikel where ArtNr = @ArtNr")
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        Dim preis As Object = FirstRow(cmd)
        If IsNull(preis) Then Return standardPreis
        Return CDbl(preis)
    End Function

    ''' <summary>
    ''' The ArtNr a serial number was last booked with (item tracking), "" for a serial number never booked.
    ''' </summary>
    Public Function GetArtNrNachSeriennummer(ByVal seriennummer As String) As String
        Dim cmd As New MySqlCommand("select ArtNr from `grartikel-itemtrackinghistory` where SerienNrOriginal = @Seriennummer order by ID desc limit 1")
        cmd.Parameters.AddWithValue("Seriennummer", seriennummer)
        Dim artNr As Object = FirstRow(cmd)
        If IsNull(artNr) Then Return ""
        Return CStr(artNr)
    End Function

    ''' <summary>
    ''' Posts every saved position of lagerlagerbuchung: LE adds its Stk to the article's stock at its
    ''' location (`grartikel-lagerbestand`), LA takes it off, LK (storage costs) leaves the stock alone.
    ''' Each position leaves a `grartikel-lagerbewegung` row, one with a serial number also an item-tracking
    ''' row, and is deleted. A position without serial number whose article needs one (grArtikel.Seriennummer)
    ''' gets one generated serial number a piece, each tracked. With druckeBarcode each position's label goes
    ''' to the POS printer, a generated serial number's label as a barcode.
    ''' </summary>
    Public Sub Buchen(ByVal druckeBarcode As Boolean)
        Dim positionen As DataTable = OpenRecordsetInMemory(New MySqlCommand("select Id, Vorgangstyp, Vorgangsnummer, Datum, ArtNr, Stk, EKPreis, LagerOrt, Einheiten, GewichtBrutto, GewichtNetto, GewichtTara, Seriennr from lagerlagerbuchung order by Id"))

        For Each position As DataRow In positionen.Rows
            Dim typ As String = position("Vorgangstyp").ToString()
            Dim seriennr As String = position("Seriennr").ToString()
            Dim artikel As New MySqlCommand("select Seriennummer from grArtikel where ArtNr = @ArtNr")
            artikel.Parameters.AddWithValue("ArtNr", position("ArtNr"))

            If typ = "LE" Then BestandAendern(position, 1)
            If typ = "LA" Then BestandAendern(position, -1)
            BewegungSchreiben(position, typ)
            If seriennr <> "" Then TrackingSchreiben(position, seriennr)
            If seriennr = "" AndAlso True.Equals(FirstRow(artikel)) Then
                ' Article, position and piece make the serial number unique.
                For stueck As Integer = 1 To CInt(position("Stk"))
                    Dim generiert As String = position("ArtNr") & "-" & position("Id") & "-" & stueck
                    TrackingSchreiben(position, generiert)
                    If druckeBarcode Then BarcodeDrucken(position, generiert, True)
                Next
            ElseIf druckeBarcode Then
                BarcodeDrucken(position, seriennr)
            End If

            Dim cmd As New MySqlCommand("delete from lagerlagerbuchung where Id = @Id")
            cmd.Parameters.AddWithValue("Id", position("Id"))
            Ausfuehren(cmd)
        Next
    End Sub

    ''' <summary>Adds richtung * Stk to the stock of the position's article and location; a missing stock row is added.</summary>
    Private Sub BestandAendern(ByVal position As DataRow, ByVal richtung As Integer)
        Dim cmd As New MySqlCommand("select artikelLagerID from `grartikel-lagerbestand` where ArtNr <=> @ArtNr and LagerOrt <=> @LagerOrt")
        cmd.Parameters.AddWithValue("ArtNr", position("ArtNr"))
        cmd.Parameters.AddWithValue("LagerOrt", position("LagerOrt"))
        Dim id As Object = FirstRow(cmd)

        cmd.Parameters.AddWithValue("Richtung", richtung)
        cmd.Parameters.AddWithValue("Stk", position("Stk"))
        cmd.Parameters.AddWithValue("Datum", position("Datum"))
        If IsNull(id) Then
            cmd.CommandText = "insert into `grartikel-lagerbestand` (ArtNr, LagerOrt, LagerBestand, Datum) values (@ArtNr, @LagerOrt, @Richtung * @Stk, @Datum)"
        Else
            cmd.CommandText = "update `grartikel-lagerbestand` set LagerBestand = LagerBestand + @Richtung * @Stk, Datum = @Datum where artikelLagerID = @Id"
            cmd.Parameters.AddWithValue("Id", id)
        End If
        Ausfuehren(cmd)
    End Sub

    ''' <summary>The movement: Stk and price as Eingang for LE, as Ausgang for LA, the price as LagerKosten for LK.</summary>
    Private Sub BewegungSchreiben(ByVal position As DataRow, ByVal typ As String)
        Dim leer As Object = DBNull.Value
        Dim cmd As New MySqlCommand("insert into `grartikel-lagerbewegung` (Datum, ArtNr, Eingang, Ausgang, PreisEingang, PreisAusgang, Vorgangstyp, Vorgangsnummer, LagerKosten, Lagerort, Einheiten, GewichtBrutto, GewichtNetto, GewichtTara) " &
                                    "values (@Datum, @ArtNr, @Eingang, @Ausgang, @PreisEingang, @PreisAusgang, @Vorgangstyp, @Vorgangsnummer, @LagerKosten, @Lagerort, @Einheiten, @GewichtBrutto, @GewichtNetto, @GewichtTara)")
        With cmd.Parameters
            .AddWithValue("Datum", position("Datum"))
            .AddWithValue("ArtNr", position("ArtNr"))
            .AddWithValue("Eingang", If(typ = "LE", position("Stk"), leer))
            .AddWithValue("Ausgang", If(typ = "LA", position("Stk"), leer))
            .AddWithValue("PreisEingang", If(typ = "LE", position("EKPreis"), leer))
            .AddWithValue("PreisAusgang", If(typ = "LA", position("EKPreis"), leer))
            .AddWithValue("Vorgangstyp", position("Vorgangstyp"))
            .AddWithValue("Vorgangsnummer", position("Vorgangsnummer"))
            .AddWithValue("LagerKosten", If(typ = "LK", position("EKPreis"), leer))
            .AddWithValue("Lagerort", position("LagerOrt"))
            .AddWithValue("Einheiten", position("Einheiten"))
            .AddWithValue("GewichtBrutto", position("GewichtBrutto"))
            .AddWithValue("GewichtNetto", position("GewichtNetto"))
            .AddWithValue("GewichtTara", position("GewichtTara"))
        End With
        Ausfuehren(cmd)
    End Sub

    ''' <summary>The serial number's booking, by which GetArtNrNachSeriennummer finds its article.</summary>
    Private Sub TrackingSchreiben(ByVal position As DataRow, ByVal seriennr As String)
        Dim cmd As New MySqlCommand("insert into `grartikel-itemtrackinghistory` (ArtNr, SerienNrOriginal, Timestamp, Vorgangstyp, Vorgangsnummer) values (@ArtNr, @Seriennr, @Datum, @Vorgangstyp, @Vorgangsnummer)")
        With cmd.Parameters
            .AddWithValue("ArtNr", position("ArtNr"))
            .AddWithValue("Seriennr", seriennr)
            .AddWithValue("Datum", position("Datum"))
            .AddWithValue("Vorgangstyp", position("Vorgangstyp"))
            .AddWithValue("Vorgangsnummer", position("Vorgangsnummer"))
        End With
        Ausfuehren(cmd)
    End Sub

    ''' <summary>
    ''' A label with the serial number (else the article's EAN) in large print, a generated one as a barcode,
    ''' and the article's name.
    ''' </summary>
    Private Sub BarcodeDrucken(ByVal position As DataRow, ByVal seriennr As String, Optional ByVal generiert As Boolean = False)
        Dim cmd As New MySqlCommand("select EAN from grArtikel where ArtNr = @ArtNr")
        cmd.Parameters.AddWithValue("ArtNr", position("ArtNr"))
        Dim code As String = If(seriennr <> "", seriennr, FirstRow(cmd) & "")
        cmd.CommandText = "select Bezeichnung from grArtikel where ArtNr = @ArtNr"
        Dim label As String = "[CENTER]" & If(generiert, "[BARCODE]" & code & "[/BARCODE]", "[BIG]" & code & "[/BIG]") & vbCrLf & FirstRow(cmd) & vbCrLf & "[/CENTER][CUT]"

        Dim printer As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK)
        printer.CodeToPos(label)
        printer.WriteFile("barcode.pos", label)
        printer.PrintFile("barcode.pos")
    End Sub

    ''' <summary>Runs an insert, update or delete on the shared connection.</summary>
    Friend Sub Ausfuehren(ByVal cmd As MySqlCommand)
        ConnectCommand(cmd)
        cmd.ExecuteNonQuery()
    End Sub

End Module
