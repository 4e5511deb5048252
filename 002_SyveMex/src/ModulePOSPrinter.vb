' Turns stored sales transactions into receipts for a POS printer and hands them to the
' Registrierkassa component. Text is printed by reading a file, passing its content through
' ClassPrinter.CodeToPos, writing it to a ".pos" file and printing that file. Images such as the
' logo and QR code go to the printer directly through LoadImageToPOSPrinter. RegKassaUeberleitung
' converts a transaction with KonvertiereBeleg, lets the register create the receipt and then
' fills placeholders in a receipt file that must already exist. The module holds one
' Registrierkassa instance, and BelegErstellt stores month receipts reported by it as closed
' transactions.
Imports IntraSell_DLL
Imports IntraSell_DLL.Printing
Imports Registrierkassa

Module ModulePOSPrinter
    Public Sub PrintFile(filename As String)
        Dim myPrinter As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK)
        Dim content As String = My.Computer.FileSystem.ReadAllText(filename)

        ' The input file is left as it is; printing goes through a second file with ".pos"
        ' appended, so "a.txt" is printed as "a.txt.pos".
        myPrinter.CodeToPos(content)
        myPrinter.WriteFile(filename & ".pos", content)
        myPrinter.PrintFile(filename & ".pos")

        ' Every call blocks the caller for one second after the print request.
        Threading.Thread.Sleep(1000)
    End Sub

    Public Function Center(ByVal s As String) As String
        ' Assigning the division to an Integer rounds halves to even. The loop adds count + 1
        ' spaces: a 10-character string gets 18, a 44-character one still gets 1, and from 47
        ' characters on count is negative and none are added.
        Dim count As Integer = (44 - Len(s)) / 2
        For i As Integer = 0 To count
            s = " " & s
        Next

        Return s
    End Function


    Public Function SqlToText(sql As String, Optional maxPrintRows As Integer = 50) As String
        Dim result As String = ""
        Dim rs As Object = ModuleCommons.OpenRecordset(sql)
        Dim row = 0
        ' Only the first column of each row is used, each followed by a newline, up to
        ' maxPrintRows lines. No rows give an empty string.
        While rs.read() And row < maxPrintRows
            result += CStr(rs(0)) & Environment.NewLine
            row += 1
        End While
        rs.Close()

        Return result
    End Function

    Private WithEvents regKassa As New Registrierkassa.Registrierkassa()

    Public Sub RegKassaUeberleitung(VorgangTyp As String, VorgangNummer As Integer, Filename As String)
        Dim neuerBeleg As Model.Beleg = regKassa.DruckeBeleg(KonvertiereBeleg(VorgangTyp, VorgangNummer))

        ' Every occurrence of the placeholder in the receipt file is replaced.
        ReplaceInFile(Filename, "[QRCODE_TEXT]", neuerBeleg.SignaturwertUnsigniert)

        Dim qrcodeFileName = "qrcode_" & VorgangTyp & "_" & VorgangNummer & ".png"
        ' When the QR code image exists it is printed separately, so the placeholder is removed;
        ' otherwise the unsigned signature value is printed in its place as text.
        If System.IO.File.Exists(qrcodeFileName) Then
            ReplaceInFile(Filename, "[QRCODE]", "")
        Else
            ReplaceInFile(Filename, "[QRCODE]", neuerBeleg.SignaturwertUnsigniert)
        End If

        ' A remark of Nothing clears the placeholder instead of leaving it in the printout.
        If (Not neuerBeleg.Bemerkung = Nothing) Then
            ReplaceInFile(Filename, "[Bemerkung]", neuerBeleg.Bemerkung)
        Else
            ReplaceInFile(Filename, "[Bemerkung]", "")

        End If


    End Sub
    Public Sub PrintQRCode(VorgangTyp As String, VorgangNummer As Integer)
        ' Uses the same name pattern that RegKassaUeberleitung checks; type "AR" and number 17
        ' give qrcode_AR_17.png in the working directory. Without the file nothing is printed, not
        ' even the feed.
        Dim qrcodeFileName = "qrcode_" & VorgangTyp & "_" & VorgangNummer & ".png"
        If System.IO.File.Exists(qrcodeFileName) Then
            Dim qrCodeImage As System.Drawing.Image = System.Drawing.Image.FromFile(qrcodeFileName)
            Dim posPrinter As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK, qrCodeImage)
            posPrinter.LoadImageToPOSPrinter(qrCodeImage, True)

            PrintLineFeed()
        End If
    End Sub

    Public Sub PrintLineFeed()
        ' The feed file is created on the first call and reused on later ones.
        If Not System.IO.File.Exists("linefeed.pos") Then
            WriteFile("linefeed.pos", " " & vbCrLf & " " & vbCrLf _
                      & " " & vbCrLf & " " & vbCrLf _
                      & " " & vbCrLf & " " & vbCrLf _
                      & " " & vbCrLf & " " & vbCrLf & Chr(29) & "V" & Chr(0))
        End If
        ' PrintFile adds its own suffix, so the job is printed from linefeed.pos.pos.
        PrintFile("linefeed.pos")

    End Sub
    Sub PrintLogo()
        ' The path is relative to the working directory; a missing logo is skipped silently.
        Dim LogoName As String = System.IO.Path.Combine("vorlagen", "logo.png")
        If System.IO.File.Exists(LogoName) Then
            Dim logoImage As System.Drawing.Image = System.Drawing.Image.FromFile(LogoName)
            Dim posPrinter As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK, logoImage)
            posPrinter.LoadImageToPOSPrinter(logoImage, True)

        End If
    End Sub

    Public Sub KassaVerwaltung(parent As Windows.Forms.Form)
        ' The shared event gets its handler once, however often the administration is opened, so
        ' BelegErstellt runs once per receipt.
        RemoveHandler Registrierkassa.Registrierkassa.BelegErstellt, AddressOf BelegErstellt
        AddHandler Registrierkassa.Registrierkassa.BelegErstellt, AddressOf BelegErstellt
        regKassa.KassaVerwaltung(parent)
    End Sub

    Public Sub BelegErstellt(sender As Object, args As System.EventArgs)
        ' The cast throws when the event arguments are not BelegEventArgs.
        Dim beleg As Model.Beleg = CType(args, Registrierkassa.BelegEventArgs).beleg

        If FunctionsDB.IsNull(beleg) Then Exit Sub

        If FunctionsDB.IsNull(beleg.Bemerkung) Then Exit Sub

        ' True when Bemerkung contains "Monatsbeleg". An empty or other remark does not match.
        If (beleg.Bemerkung.Contains("Monatsbeleg")) Then
            ' The month receipt becomes a closed "AR" transaction with customer number 0, numbered
            ' and dated like the receipt.
            Dim ta As New dsVorgaengeTableAdapters.buchvorgangTableAdapter
            Dim ds As New dsVorgaenge
            Dim row As dsVorgaenge.buchvorgangRow = ds.buchvorgang.NewRow
            row.KundNr = 0
            row.Typ = "AR"
            row.Nummer = beleg.FortlaufendeNummer
            row.Datum = beleg.Datum
            row.MitarbeiterNr = MitarbeiterID
            row.Abgeschlossen = True
            ds.buchvorgang.AddbuchvorgangRow(row)
            ta.Update(ds)
            MsgBox("Der Monatsbeleg mit der Nummer " & beleg.FortlaufendeNummer & " wurde in IntraSell übernommen")
        End If
    End Sub

    Private Function KonvertiereBeleg(VorgangTyp As String, VorgangNummer As Integer) As Model.Beleg
        Dim tblVorgang, tblVorgangArtikel As Object
        tblVorgang = GetVorgangTableForType(VorgangTyp)
        tblVorgangArtikel = GetVorgangArtikelTableForType(VorgangTyp)


        Dim sql As String = ModuleBuchVorgangDruck.GetRecSource(VorgangTyp, VorgangNummer)
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader = IntraSell_DLL.ModuleCommons.OpenRecordset(sql)
        ' The query is run once to check that the transaction exists, and again below to fill the
        ' header.
        If Not rs.Read Then
            Throw New Exception(String.Format("Es sind keine Daten für Vorgang {0}-{1} vorhanden.", VorgangTyp, VorgangNummer))
        End If

        Dim IDNR As String = rs("IDNR")
        rs.Close()

        Dim newBeleg As New Registrierkassa.Model.Beleg

        rs = IntraSell_DLL.ModuleCommons.OpenRecordset(sql)
        ' If this second read finds no row, date, number and total keep their default values.
        If rs.Read Then
            newBeleg.Datum = rs.GetDateTime("Datum")
            newBeleg.FortlaufendeNummer = rs.GetInt64("Nummer")
            newBeleg.Umsatz = rs.GetDecimal("SummeBrutto")
        End If
        rs.Close()

        ' Positions are joined with grArtikel by article number. Single quotes in the type are
        ' doubled; the number is an Integer and goes in unquoted.
        sql = "select [" & tblVorgangArtikel & "].*, Beschreibung" _
            & " from [" & tblVorgangArtikel & "], " _
            & " grArtikel where [" & tblVorgangArtikel & "].artnr = grArtikel.artnr " _
            & " and Nummer=" & VorgangNummer & " and Typ='" & Replace(VorgangTyp, "'", "''") & "'"
        rs = IntraSell_DLL.ModuleCommons.OpenRecordset(sql)

        While rs.Read
            ' The VAT rate is a whole percent taken from net and gross, e.g. gross 12.00 and net
            ' 10.00 give 20. A net price of zero, a free item, gives 0. Math.Round rounds halves to even.
            Dim mwSt As Object = If(rs.GetDecimal("Preis_Netto") = 0, 0, Math.Round(100 * (rs.GetDecimal("Preis_Brutto") - rs.GetDecimal("Preis_Netto")) / rs.GetDecimal("Preis_Netto"), 0))
            ' Each row becomes one position with its ID, name, net price, quantity and the VAT
            ' rate worked out above.
            newBeleg.AddPosition(New Registrierkassa.Model.Position(rs.GetInt32("ID"), rs.GetString("Bezeichnung"), rs.GetDecimal("Preis_Netto"), rs.GetDecimal("Stk"), mwSt))

        End While

        rs.Close()

        newBeleg.ToString()
        Return newBeleg
    End Function

    Private Sub AppendToFile(filename As String, text As String)
        ' A filename of Nothing writes nothing; otherwise text and a line break are appended,
        ' creating the file if needed.
        If IsNothing(filename) Then Exit Sub

        Dim sb As New System.Text.StringBuilder
        sb.AppendLine(text)
        Using sw As New System.IO.StreamWriter(filename, True)
            sw.Write(sb.ToString())
        End Using
    End Sub

    Private Sub ReplaceInFile(filename As String, what As String, text As String)
        ' The whole file is read, changed in memory and overwritten. If the placeholder is absent,
        ' the same content is written back.
        Dim ausgabe As String = My.Computer.FileSystem.ReadAllText(filename).Replace(what, text)
        My.Computer.FileSystem.WriteAllText(filename, ausgabe, False)
    End Sub

    Public Sub WriteFile(ByVal filename As String, ByVal content As String)
        Try
            ' Characters outside ASCII become "?" before writing.
            content = ConvertToAscii(content)

            ' File number 1 is used for every call. Any error is only written to debug output, and
            ' the file may then be missing or incomplete.
            FileSystem.FileOpen(1, filename, OpenMode.Output, OpenAccess.Write, OpenShare.LockReadWrite)
            ' Print adds no line break, so the file starts with an extra space before the content.
            Print(1, " ")
            Print(1, content)
            FileSystem.FileClose(1)
        Catch
            Debug.WriteLine("ClassPrinter.writeFile:" & Err.Description)
        End Try
    End Sub



    ''' <summary>
    ''' Encodes to UTF-16 and converts to ASCII, whose default fallback turns each non-ASCII
    ''' character into "?", e.g. "Grüße" becomes "Gr??e".
    ''' </summary>
    Public Function ConvertToAscii(ByVal unicodeString As String)
        'prepare source and dest encodings
        Dim sourceEncoding As System.Text.Encoding = System.Text.Encoding.Unicode '2byte per char, le
        Dim destinationEncoding As System.Text.Encoding = System.Text.Encoding.ASCII

        'Get byte representation of source string 
        Dim sourceBytes As Byte() = sourceEncoding.GetBytes(unicodeString)

        'encode..
        Dim destBytes As Byte() = System.Text.Encoding.Convert(sourceEncoding, destinationEncoding, sourceBytes)
        'copy from byte to char array
        Dim destCharArray(destinationEncoding.GetCharCount(destBytes, 0, destBytes.Length) - 1) As Char
        'convert to string
        destinationEncoding.GetChars(destBytes, 0, destBytes.Length, destCharArray, 0)
        'return string
        Return New String(destCharArray)
    End Function

End Module
