' Creates a customer address record from data sent by an external system unless a matching
' customer already exists, and returns the customer number in both cases. A match needs the same
' surname, the same stripped phone or mobile number, and an address that starts with the given
' text. An existing record is left unchanged. A new record gets the next free number, or the
' external id when it is numeric and unused, plus a settings row holding customer group and price
' list. With starteTransaktion the work runs on a separate connection inside its own transaction;
' otherwise it uses the shared CurrentDB connection, which stays open.
Imports MySql.Data.MySqlClient
Imports System.Text
Imports IntraSell_DLL

Public Module ImportKunden
    Public Function CreateOrUpdateCustomer(
                                        ByVal ExtSystem As String,
                                        ByVal ExternalId As String,
                                        ByVal Nachname As String,
                                        ByVal Vorname As String,
                                        ByVal Firma As String,
                                        ByVal Adresse As String,
                                        ByVal Land As Integer,
                                        ByVal PLZ As String,
                                        ByVal Ort As String,
                                        ByVal Tel As String,
                                        ByVal Mobil As String,
                                        ByVal Email As String,
                                        ByVal UID As String,
                                        ByVal Kundengruppe As String,
                                        ByVal Preisliste As String,
                                        Optional starteTransaktion As Boolean = False
                                    ) As Integer
        WriteLog("ImportCustomer von " & ExtSystem & " " & Nachname)
        Dim conn As MySqlConnection
        Dim Transaction As MySqlTransaction = Nothing

        ' A separate connection is opened so that the transaction and the close in the Finally
        ' block concern only this call.
        If starteTransaktion Then
            conn = New MySqlConnection
            conn.ConnectionString = CurrentDB.ConnectionString
            conn.Open()
            Transaction = conn.BeginTransaction
        Else
            conn = CurrentDB
        End If
        Try
            Dim ds As New dsAdressen
            Dim da As New dsAdressenTableAdapters.ofadressenTableAdapter
            Dim dt As New dsAdressen.ofadressenDataTable

            Dim daWeitere As New dsAdressenTableAdapters.ofadressen_weitereTableAdapter

            Dim daSettings As New dsAdressenTableAdapters.ofadressen_settingsTableAdapter

            da.Connection = conn
            daWeitere.Connection = conn
            daSettings.Connection = conn


            ' No wildcards are added to Name, so the whole surname must match unless the caller
            ' passes % itself. The address needs only a matching start, so "Main St 5" matches
            ' "Main St 5/2". Both phone values are stripped the same way as when stored, so they
            ' compare like with like.
            Dim SQL As New MySqlCommand("select idnr from ofAdressen where Name like @Name and (Tel like @Tel or Mobil like @Mobil) and Adresse like @Adresse")
            SQL.Parameters.AddWithValue("Name", Nachname)
            SQL.Parameters.AddWithValue("Tel", StripTel(Tel))
            SQL.Parameters.AddWithValue("Mobil", StripTel(Mobil))
            SQL.Parameters.AddWithValue("Adresse", Adresse & "%")
            SQL.Connection = conn

            Dim IDNR = intrasell.vars.FirstRow(SQL)

            If IDNR IsNot Nothing Then
                da.FillByIDNR(dt, CInt(IDNR))
            End If


            If dt.Rows.Count = 0 Then ' should be new
                WriteLog("Create customer with Vorname " & Vorname & ", Nachname " & Nachname & ", Tel" & Tel)
                Dim dr = ds.ofadressen.NewofadressenRow
                Dim drSettings As dsAdressen._ofadressen_settingsRow

                ' Example: if NextId yields 1001 and ExternalId is "57" with no record 57, the
                ' customer is stored as 57. A non-numeric or taken id keeps 1001. The external id
                ' is stored in EUNummer in every case.
                IDNR = intrasell.vars.NextId("ofAdressen", "IDNR", "", True)

                If IsNumeric(ExternalId) Then
                    If FirstRow("select 'X' from ofAdressen where idnr=" & ExternalId) Is Nothing Then ' if id unused use externalid as id! :-)
                        IDNR = ExternalId
                    End If
                End If

                dr.Status = "Neu"
                dr.IDNR = IDNR
                dr.Firma = Firma
                dr.Name = Nachname
                dr.Vorname = Vorname
                dr.Tel = StripTel(Tel)
                dr.Mobil = StripTel(Mobil)
                dr.Email = Email
                dr.BHReferenz = ExtSystem
                dr.Adresse = Adresse
                dr.Land = Land
                dr.PLZ = PLZ
                dr.Ort = Ort
                dr.UID = UID
                dr.EUNummer = ExternalId
                dr.AngelegtAn = Now
                ds.ofadressen.Rows.Add(dr)

                drSettings = ds._ofadressen_settings.New_ofadressen_settingsRow
                drSettings.IDNR = IDNR
                drSettings.Kundengruppe = Kundengruppe
                drSettings.Preisliste = Preisliste

                ds._ofadressen_settings.Rows.Add(drSettings)

            Else
                WriteLog("won't update, customer exists " & Nachname & " " & Tel)
                da.FillByIDNR(ds.ofadressen, IDNR)
            End If

            ' Only the rows added above are new in the data set, so for an existing customer these
            ' updates have no added rows to write.
            da.Update(ds.ofadressen)
            daWeitere.Update(ds._ofadressen_weitere)
            daSettings.Update(ds._ofadressen_settings)

            If starteTransaktion Then
                If Transaction IsNot Nothing Then
                    Transaction.Commit()
                    SQL.Connection.Close()
                End If
            End If

            Return IDNR
        Catch
            ' A rollback happens only when this call began the transaction, and the original
            ' exception is rethrown.
            If Transaction IsNot Nothing AndAlso Transaction.Connection IsNot Nothing Then Transaction.Rollback()
            Throw
        Finally
            If starteTransaktion Then
                If Transaction IsNot Nothing Then Transaction.Dispose()
                conn.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Keeps only spaces, plus signs and digits, so "+43 (1) 234-5" becomes "+43 1 2345". Nothing
    ''' has length 0 and yields empty text.
    ''' </summary>
    Private Function StripTel(numberWithStrangeChars As String) As String
        Dim ret As New StringBuilder

        For i = 0 To Len(numberWithStrangeChars) - 1
            Dim [char] = numberWithStrangeChars.Substring(i, 1)
            If [char] = " " OrElse [char] = "+" OrElse ([char] >= "0" AndAlso [char] <= "9") Then
                ret.Append([char])
            End If
        Next i

        Return ret.ToString
    End Function
End Module
