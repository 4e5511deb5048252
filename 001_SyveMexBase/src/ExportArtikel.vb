' Builds a semicolon-separated product list from the article and article-category tables, with one
' line per active product ordered by category order, category name and designation. A setting
' decides whether products not flagged for online sale are left out. When those products are kept,
' their description is marked for pickup only. Each gross price is recomputed from the price
' lookup instead of being read from the table. A row that fails is reported and skipped, so the
' other rows still export.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports IntraSell_DLL

Public Module ExportArtikel
    Public Function ExportArtikelCSV() As String
        Dim NurOnlineProdukte As Boolean = VarValue_DefaultBool("WEBORDER_NUR_ONLINE_PRODUKTE_EXPORTIEREN", True)


        Dim sql As String = "select artnr, IFNULL(barcode,artnr) as Barcode, bezeichnung, preisATS, PreisATS_brutto, MWST, name as Kategorie, Beschreibung, Modifikationen, ProduktAktivOnline  from grArtikel a, `grartikel-kategorien` k where produktAktiv<>0 and a.artkatnr=k.artkatnr  order by k.`order`, name, bezeichnung"
        If NurOnlineProdukte Then
            ' The replace changes only the WHERE clause, because the selected column
            ' ProduktAktivOnline differs in case and has no "<>0".
            sql = sql.Replace("produktAktiv<>0", "produktAktiv<>0 and produktAktivOnline<>0")
        End If
        WriteLog("Export SQL: " & sql)
        Dim Cmd As New MySqlCommand(sql) With {
            .Connection = FunctionsDB.CurrentDB
        }

        Dim dt As DataTable = OpenRecordsetInMemoryWithNewConnection(Cmd)

        Dim sb As New System.Text.StringBuilder()
        For Each row As DataRow In dt.Rows
            'Verarbeitung line für line
            Try
                Dim Preis As Double
                Dim PreisBrutto As Double
                Dim Beschreibung As String
                Dim CsvLine As String

                Preis = intrasell.preise.GetPreis(-1, CInt(row("ArtNr")), 1, "Zustellung", Nothing)

                ' Example: a net price of 9.99 at MWST 10 gives 10.989, which rounds to 10.99;
                ' exact halves round away from zero.
                PreisBrutto = Math.Round(Preis * (100 + CInt(row("MWST"))) / 100, 2, MidpointRounding.AwayFromZero)
                Beschreibung = CStr_(row("Beschreibung"))

                If CInt(row("ProduktAktivOnline")) = 0 Then Beschreibung &= " NUR ABHOLUNG!"

                CsvLine = CStr_(row("ArtNr")) & ";" &
                    CStr_(row("Barcode")) & ";" &
                    CStr_(row("Bezeichnung")) & ";" &
                    CStr_(PreisBrutto) & ";" &
                    CStr_(row("PreisATS_Brutto")) & ";" &
                    CStr_(row("MWST")) & ";" &
                    CStr_(row("Kategorie")) & ";" &
                    Beschreibung & ";" &
                    """" & (CStr_(row("Modifikationen"))) & """"
                sb.AppendLine(CsvLine)
            Catch ex As Exception
                Debug.Print("Ein Fehler ist aufgetretten! Weiter? Details " & Err.Description)
                HandleAppError(ex, Nothing, True)
            End Try
        Next
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Values that CStr cannot convert, such as database nulls, become empty text, so one missing
    ''' field does not drop the whole line.
    ''' </summary>
    Public Function CStr_(any) As String
        Try
            Return CStr(any)
        Catch
            Return ""
        End Try
    End Function
End Module
