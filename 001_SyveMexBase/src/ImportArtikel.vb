' Imports one article from an external system into grArtikel and returns its article number. Text
' is cleaned, the missing net or gross price is derived from the VAT rate, and a key is built from
' the system name and an external id. The article is looked up by that key in mapping_rules, then
' by name, VAT and category. A found article is updated only on request. An unknown one gets a new
' ArtNr, a grArtikel row and a mapping_rules row, so the next import with the same key finds it.
' GetArtKatNr supplies the category number and creates missing categories; ImportZustellpreis
' optionally stores a delivery price.
Imports MySql.Data.MySqlClient
Imports IntraSell_DLL.ModuleGlobal
Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleMessages

Public Module ImportArtikel


    ''' <summary>
    ''' Returns the ArtNr of the found or newly inserted article. With Preis_Netto_Ist_Zustellpreis
    ''' set, the value passed as Preis_Netto is treated as a gross delivery price, not as the
    ''' article's net price.
    ''' </summary>
    Public Function ImportiereArtikel(ExtSystem As String, ExternalId As String, Bezeichnung As String, Kategorie As String, Preis_Netto As Decimal, Preis_Brutto As Decimal, MWST As Decimal,
                      Optional Barcode As String = "", Optional Beschreibung As String = "", Optional ProduktAktiv As Boolean = False, Optional ProduktAktivOnline As Boolean = True, Optional Modifikationen As String = "",
                      Optional UpdateArtikel As Boolean = False,
                      Optional Preis_Netto_Ist_Zustellpreis As Boolean = False) As Integer

        ' Id and system name form the mapping key, so stray spaces or line feeds would make the
        ' same article look new on the next import.
        ExtSystem = Trim(ExtSystem).Replace(vbLf, "")
        ExternalId = Trim(ExternalId).Replace(vbLf, "")
        Bezeichnung = Trim(Bezeichnung).Replace(vbLf, "")
        ' Both values are cut to 255 characters; Kategorie is neither trimmed nor stripped of line
        ' feeds.
        Bezeichnung = Left(Bezeichnung, 255)
        Kategorie = Left(Kategorie, 255)

        Barcode = Trim(Barcode)

        ' This only logs; an unusual rate is still used unchanged for every price below.
        If MWST <> 0 AndAlso MWST <> 5 AndAlso MWST <> 10 AndAlso MWST <> 13 AndAlso MWST <> 20 Then
            WriteLog(String.Format("MWST {0} ist für Artikel {1} sehr wahrscheinlich nicht korrekt.", MWST, Bezeichnung))
        End If

        Dim ZustellpreisBrutto As Decimal = 0
        ' The delivery price keeps the raw value passed in, before Preis_Netto is overwritten just
        ' below.
        If Preis_Netto_Ist_Zustellpreis Then ZustellpreisBrutto = Preis_Netto
        ' Net is derived from gross, to 4 decimals. Example: gross 12, MWST 20 gives 1200 / 120 =
        ' 10.0000.
        If (Preis_Netto = 0 AndAlso Preis_Brutto <> 0) Or Preis_Netto_Ist_Zustellpreis Then
            Preis_Netto = Math.Round((Preis_Brutto * 100) / (100 + MWST), 4)
        End If
        ' Gross is rounded to cents, then net is recomputed from it so the two prices match.
        ' Example: net 8.333, MWST 20 gives 9.9996, rounded to 10.00, so net becomes 8.3333.
        If Preis_Netto <> 0 AndAlso Preis_Brutto = 0 Then
            Preis_Brutto = Math.Round((Preis_Netto * (100 + MWST)) / 100, 2, MidpointRounding.AwayFromZero)
            Preis_Netto = Math.Round((Preis_Brutto * 100) / (100 + MWST), 4)
        End If


        ' Without an external id, the key is the first 6 hex characters of the MD5 of category
        ' plus name. The same category and name therefore always give the same key.
        If ExternalId = "" Then
            ExternalId = MD5StringHash(Kategorie & Bezeichnung)
            ' eine MD5-Hash ist sonst viel zu lang.
            If Len(ExternalId) > 6 Then
                ExternalId = ExternalId.Substring(0, 6)
            End If
        Else
            ' For "mjam" the given id is hashed together with category and name, so the same id
            ' under another name or category gives a different key.
            If ExtSystem = "mjam" Then
                ExternalId = MD5StringHash(ExternalId & Kategorie & Bezeichnung)
                ' eine MD5-Hash ist sonst viel zu lang.
                If Len(ExternalId) > 6 Then
                    ExternalId = ExternalId.Substring(0, 6)
                End If
            End If
        End If
        ' Keys longer than 50 characters are truncated.
        If Len(ExternalId) > 50 Then ExternalId = ExternalId.Substring(0, 50)


        Dim CMD As New MySqlCommand("select key_value from mapping_rules where ext_table_name like @ext_table_name") With {
                .Connection = intrasell.MySQLConn
            }
        ' Opens the shared connection when it is closed; the update and insert commands below use
        ' it without checking again.
        If CMD.Connection.State <> ConnectionState.Open Then CMD.Connection.Open()

        ' This system_id string is both the lookup value here and the ext_table_name written to a
        ' new mapping row below.
        Dim ext_table_name As String = ExtSystem & "_" & ExternalId
        CMD.Parameters.AddWithValue("ext_table_name", ext_table_name)
        Dim NewArtNr As Object = Nothing
        ' If the lookup throws, the error goes to HandleAppError, and NewArtNr stays Nothing if
        ' execution continues.
        Try
            NewArtNr = FirstRow(CMD)
        Catch ex As Exception
            HandleAppError(ex, Nothing, True)
        End Try

        Dim ArtKatNr As Integer
        ' If resolving or creating the category throws, the highest existing category number is
        ' used instead, or 0 when none is numeric.
        Try
            ArtKatNr = GetArtKatNr(Kategorie)
        Catch ex As Exception
            Dim LastArtKatNr As Object
            Dim sql As String = "select Max(artkatnr) from [grArtikel-Kategorien]"
            LastArtKatNr = FirstRow(sql)
            If IsNumeric(LastArtKatNr) Then
                ArtKatNr = CInt(LastArtKatNr)
            Else
                ArtKatNr = 0
            End If
        End Try


        ' Second lookup, used only when the key is unmapped: an article with a matching name, the
        ' same VAT and the same category. Only a positive ArtNr is taken over.
        If Not IsNumeric(NewArtNr) Then
            Dim tmpArtnr = FindeArtNrNach(Bezeichnung, MWST, ArtKatNr)
            If tmpArtnr > 0 Then
                NewArtNr = tmpArtnr
            End If
        End If

        If IsNumeric(NewArtNr) Then
            ' An existing article is left unchanged unless UpdateArtikel is set. The update
            ' rewrites EAN with the key and resets Seriennummer, but leaves ProduktAktiv and
            ' ProduktAktivOnline untouched.
            If UpdateArtikel Then
                CMD = New MySqlCommand("update grArtikel set EAN=@EAN, ArtKatNR=@ArtKatNr, Bezeichnung=@Bezeichnung, PreisATS=@PreisATS, PreisATS_Brutto=@PreisATS_Brutto, MWST=@MWST, Seriennummer=@Seriennummer, Barcode=@Barcode, Beschreibung=@Beschreibung, Modifikationen=@Modifikationen " &
                                    " WHERE ArtNr = @ArtNr ") With {
                        .Connection = intrasell.MySQLConn
                    }
                CMD.Parameters.AddWithValue("ArtNr", NewArtNr)
                CMD.Parameters.AddWithValue("EAN", ExternalId)
                CMD.Parameters.AddWithValue("ArtKatNr", ArtKatNr)
                CMD.Parameters.AddWithValue("Bezeichnung", Bezeichnung)
                CMD.Parameters.AddWithValue("Barcode", Barcode)
                CMD.Parameters.AddWithValue("Seriennummer", False)
                CMD.Parameters.AddWithValue("PreisATS", Preis_Netto)
                CMD.Parameters.AddWithValue("PreisATS_Brutto", Preis_Brutto)
                CMD.Parameters.AddWithValue("MWST", MWST)
                CMD.Parameters.AddWithValue("Beschreibung", Beschreibung)
                CMD.Parameters.AddWithValue("Modifikationen", Modifikationen)
                CMD.ExecuteNonQuery()
                CMD.Dispose()
            End If
        Else
            ' An insert happens only when the lookup gave null or "n/a". Any other non-numeric
            ' value skips both inserts.
            If IsNull(NewArtNr) OrElse CStr(NewArtNr) = "n/a" Then
                NewArtNr = NextId("grArtikel", "ArtNr", "", True)

                Dim UpdCMD As New MySqlCommand("Insert into grArtikel (ArtNr, EAN, ArtKatNr, Bezeichnung, PreisATS, PreisATS_Brutto, MWST, Seriennummer, Barcode, Beschreibung, Modifikationen, ProduktAktiv, ProduktAktivOnline) " &
                                    " values (@ArtNr, @EAN, @ArtKatNr, @Bezeichnung, " &
                                    " @PreisATS, " &
                                    " @PreisATS_Brutto, " &
                                    " @MWST, @Seriennummer, @Barcode, @Beschreibung, @Modifikationen, @ProduktAktiv, @ProduktAktivOnline)") With {
                        .Connection = intrasell.MySQLConn
                    }
                UpdCMD.Parameters.AddWithValue("ArtNr", NewArtNr)
                UpdCMD.Parameters.AddWithValue("EAN", ExternalId)
                UpdCMD.Parameters.AddWithValue("ArtKatNr", ArtKatNr)
                UpdCMD.Parameters.AddWithValue("Bezeichnung", Bezeichnung)
                UpdCMD.Parameters.AddWithValue("Barcode", Barcode)
                UpdCMD.Parameters.AddWithValue("Seriennummer", False)
                UpdCMD.Parameters.AddWithValue("PreisATS", Preis_Netto)
                UpdCMD.Parameters.AddWithValue("PreisATS_Brutto", Preis_Brutto)
                UpdCMD.Parameters.AddWithValue("MWST", MWST)
                UpdCMD.Parameters.AddWithValue("Beschreibung", Beschreibung)
                UpdCMD.Parameters.AddWithValue("Modifikationen", Modifikationen)
                UpdCMD.Parameters.AddWithValue("ProduktAktiv", ProduktAktiv)
                UpdCMD.Parameters.AddWithValue("ProduktAktivOnline", ProduktAktivOnline)
                UpdCMD.ExecuteNonQuery()
                UpdCMD.Dispose()

                ' Links the new ArtNr to the external key, so the first lookup finds this article
                ' on later imports.
                Dim UpdMapCMD As New MySqlCommand("Insert into mapping_rules (table_name, key_name, key_value, ext_table_name, ext_key_name, ext_key_value) " &
                                    " values (@table_name, @key_name, @key_value, " &
                                    " @ext_table_name, " &
                                    " @ext_key_name, " &
                                    " @ext_key_value)") With {
                        .Connection = intrasell.MySQLConn
                    }
                UpdMapCMD.Parameters.AddWithValue("table_name", "grArtikel")
                UpdMapCMD.Parameters.AddWithValue("key_name", "ArtNr")
                UpdMapCMD.Parameters.AddWithValue("key_value", NewArtNr)
                UpdMapCMD.Parameters.AddWithValue("ext_table_name", ext_table_name)
                UpdMapCMD.Parameters.AddWithValue("ext_key_name", "")
                UpdMapCMD.Parameters.AddWithValue("ext_key_value", "")
                UpdMapCMD.ExecuteNonQuery()
                UpdMapCMD.Dispose()
            End If

        End If

        ' Runs for found and new articles alike. It is skipped when the derived net price is 0 or
        ' less.
        If Preis_Netto_Ist_Zustellpreis AndAlso Preis_Netto > 0 Then
            ImportZustellpreis(CInt(NewArtNr), ZustellpreisBrutto, MWST)
        End If

        Return CInt(NewArtNr)

    End Function


    ''' <summary>
    ''' Returns the first ArtNr whose name matches through LIKE with the same VAT and category, or
    ''' -1 when nothing numeric and positive comes back.
    ''' </summary>
    Public Function FindeArtNrNach(Bezeichnung As String, MWST As Decimal, ArtKatNr As Integer) As Integer

        Dim CMD As New MySqlCommand() With {
            .CommandText = "select artnr from grArtikel where Bezeichnung like @Bezeichnung and MWST=@MWST and ArtKatNr=@ArtKatNr"
        }
        CMD.Parameters.AddWithValue("Bezeichnung", Bezeichnung)
        CMD.Parameters.AddWithValue("MWST", MWST)
        CMD.Parameters.AddWithValue("ArtKatNr", ArtKatNr)
        Dim Result As Object = FirstRow(CMD)
        If IsNumeric(Result) AndAlso CInt(Result) > 0 Then
            Return CInt(Result)
        End If

        Return -1

    End Function

    ''' <summary>
    ''' Replaces every delivery-price row of the article with a single 'Zustellung' row, so calling
    ''' it twice leaves one row, not two.
    ''' </summary>
    Public Sub ImportZustellpreis(ArtNr As Integer, ZustellpreiseBrutto As Decimal, mwst As Decimal)

        Dim sql = "DELETE FROM `grartikel-vkpreisperselection` WHERE ArtNr = @ArtNr "
        Dim CMD As New MySqlCommand(sql) With {
            .Connection = intrasell.MySQLConn
        }
        CMD.Parameters.AddWithValue("ArtNr", ArtNr)
        CMD.ExecuteNonQuery()
        CMD.Dispose()

        sql = "INSERT INTO `grartikel-vkpreisperselection` (ArtNr, vkpreis, PreislisteName ) VALUES ( @ArtNr, " &
                                " @Zustellpreis, " &
                                "'Zustellung')"
        CMD = New MySqlCommand(sql) With {
            .Connection = intrasell.MySQLConn
        }
        CMD.Parameters.AddWithValue("ArtNr", ArtNr)
        ' Stored as a net price and, unlike the article prices, not rounded. Example: gross 12,
        ' mwst 20 gives 10.
        CMD.Parameters.AddWithValue("Zustellpreis", (ZustellpreiseBrutto * 100) / (100 + mwst))
        CMD.ExecuteNonQuery()
        CMD.Dispose()

    End Sub

    ''' <summary>
    ''' Hashes the UTF-8 bytes of the string with MD5 and returns them as a 32-character upper-case
    ''' hex string.
    ''' </summary>
    Public Function MD5StringHash(strString As String) As String
        Dim arrData As Byte()
        Dim arrHash As Byte()
        Dim md5Obj = New Security.Cryptography.MD5CryptoServiceProvider()

        ' Konvertiert den String in ein Byte[]. 
        Dim sb As New System.Text.StringBuilder
        Dim byteHash As String

        arrData = System.Text.Encoding.UTF8.GetBytes(strString)

        arrHash = md5Obj.ComputeHash(arrData)

        For i = 0 To arrHash.Length - 1
            byteHash = Hex(arrHash(i))
            ' Hex drops leading zeros, so a byte like 0x0A becomes "A"; padding keeps every byte
            ' at two characters.
            If Len(byteHash) = 1 Then byteHash = "0" & byteHash
            sb.Append(byteHash)
        Next

        Return (sb.ToString())

    End Function

    ''' <summary>
    ''' Finds a category by name through LIKE. If the result is null or "n/a", it creates the
    ''' category with the next free ArtKatNr and returns that number.
    ''' </summary>
    Public Function GetArtKatNr(kategorie As String) As Integer

        Using cmd As New MySqlCommand("select artkatnr from `grArtikel-Kategorien` where name like @kategorie") With {
                .Connection = intrasell.MySQLConn
            }
            cmd.Parameters.AddWithValue("kategorie", kategorie)
            Dim res As Object = FirstRow(cmd)
            If IsNumeric(res) Then
                Return res
            Else
                If IsNull(res) OrElse CStr(res) = "n/a" Then
                    res = NextId("`grArtikel-Kategorien`", "ArtKatNr", "", True)
                    Dim cmdInsKat As New MySqlCommand("Insert into `grArtikel-Kategorien` " &
                                            " (ArtKatNr, Name) " &
                                            "values (@ArtKatNr, @Name)") With {
                            .Connection = intrasell.MySQLConn
                        }
                    cmdInsKat.Parameters.AddWithValue("ArtKatNr", res)
                    cmdInsKat.Parameters.AddWithValue("Name", kategorie)
                    cmdInsKat.ExecuteNonQuery()
                    Return res
                Else
                    ' Any other non-numeric result is returned as is, converted to Integer on
                    ' return.
                    Return res
                End If
            End If

        End Using

    End Function


End Module
