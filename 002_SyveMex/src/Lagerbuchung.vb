' Runs a Windows Forms screen for entering stock bookings (receipts, issues and storage costs)
' into the lagerlagerbuchung table of dsLager and then posting them. Each edit goes to the binding
' source's current row, so most handlers first make sure a row exists through
' NeuePositionWennKeine or NeuePosition. The chosen movement type, last storage location and last
' supplier carry over into each new row. Posting saves through SaveEdits, calls Buchen only if the
' save worked, and then reloads the form data.
Imports IntraSell_DLL.FunctionsVars
Imports SyveMex_Base

Public Class Lagerbuchung
#Region " Vars "
    ''' <summary>
    ''' Untyped and Nothing until a control reports a positive number; copied into every new or
    ''' re-articled row so repeated bookings keep the same location and supplier.
    ''' </summary>
    Dim letzterLagerort, letzterLieferant
#End Region
#Region " Neue Position "
    Private Sub NeuePosition()
        Try
            ' AddNew makes the new row current, so the following Current.row cast reads that row.
            LagerlagerbuchungBindingSource.AddNew()

            Dim mRow As dsLager.lagerlagerbuchungRow
            mRow = LagerlagerbuchungBindingSource.Current.row
            mRow.Datum = Now
            mRow.Vorgangstyp = GetBewegungsart()
            ' Defaults the transaction number to today as an eight-digit year-month-day string.
            mRow.Vorgangsnummer = Format(Today, "yyyyMMdd")
            mRow.LagerOrt = letzterLagerort
            mRow.LieferantNr = letzterLieferant
            ' Resets the article and serial inputs so the next scan starts empty, then puts focus
            ' on the article field.
            ArtikelControl1.ArtNr = 0
            SerienNrOriginal_TextBox.Text = ""
            ArtikelControl1.Focus()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Private Sub NeuePositionWennKeine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vorgangtyp_TextBox.Enter, Vorgangnummer_TextBox.Enter, SerienNrOriginal_TextBox.GotFocus, LagerortControl1.Enter, ArtikelControl1.Enter, LieferantControl1.Enter, ArtikelControl1.GotFocus
        ' Entering any input while the table is empty would leave Current as Nothing and make
        ' every later Current.row access fail, so a row is created first.
        If LagerlagerbuchungBindingSource.Current Is Nothing Then
            NeuePosition()
        End If
    End Sub

#End Region
#Region " Init "
    Private Sub Lagerbuchung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Also called again after posting, which refills lagerlagerbuchung from the database.
            Translate(Me)
            Me.ParentBindingNavigator.BindingSource = Me.LagerlagerbuchungBindingSource
            ds = Me.DsLager
            Me.LagerlagerbuchungTableAdapter.Fill(Me.DsLager.lagerlagerbuchung)

            ' Constraints on the article dataset are switched off before filling it.
            DsArtikel.EnforceConstraints = False
            Me.GrArtikellisteTableAdapter.Fill(Me.DsArtikel.grArtikelliste)

        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
#End Region
#Region " Buttons "
    Private Sub EinbuchenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinbuchenButton.Click
        Try
            cmdLagerEingang_Click()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Private Sub ButtonPositionEinfuegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPositionEinfuegen.Click
        NeuePosition()
    End Sub
    Private Sub ArtikelControl1_ArtNrAdded(ByVal ArtNr As Integer) Handles ArtikelControl1.ArtNrAdded
        Try
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Private Sub ArtikelControl1_ArtNrChanged(ByVal ArtNr As Integer) Handles ArtikelControl1.ArtNrChanged
        Try
            NeueArtNrEingegeben(ArtNr)
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Function SaveEdits() As Boolean
        Try
            ' Validate pushes values still held in the focused control into the binding, and
            ' EndEdit commits the pending row; without both, Update could miss the last edit.
            Me.Validate()
            Me.LagerlagerbuchungBindingSource.EndEdit()
            Me.LagerlagerbuchungTableAdapter.Update(DsLager)
            Return True
        Catch ex As Exception
            ' Errors are reported here and returned as False, so callers decide whether to go on.
            ModuleMessages.HandleAppError(ex, Nothing)
            Return False
        End Try
    End Function
    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        Try
            SaveEdits()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
#End Region
#Region " Bewegungsart "
    Private Sub Bewegungsart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LagerkostenRadioButton.CheckedChanged, AusgangRadioButton.CheckedChanged, EingangRadioButton.CheckedChanged
        ' CheckedChanged fires for the radio button being cleared and for the one being set, so
        ' this runs twice per switch; both runs read the final state.
        Bewegungsart_AfterUpdate()
    End Sub
    Private Sub Bewegungsart_AfterUpdate()
        Dim tmpBewegungsart
        Try

            tmpBewegungsart = GetBewegungsart()
            ' Storage costs carry no quantity or supplier, so those inputs are hidden and the
            ' price label changes meaning.
            If tmpBewegungsart = "LK" Then
                ' Lagerkosten
                StkTextBox.Visible = False
                LieferantControl1.Visible = False
                Preis_NettoLabel.Text = "Lagerkosten"
            ElseIf tmpBewegungsart = "LE" Then
                ' Lager Eingang
                StkTextBox.Visible = True
                LieferantControl1.Visible = True
                Preis_NettoLabel.Text = "Einstandspreis"
            ElseIf tmpBewegungsart = "LA" Then
                ' Lager Ausgang
                StkTextBox.Visible = True
                LieferantControl1.Visible = True
                Preis_NettoLabel.Text = "Einstandspreis"
            End If

        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Sub ArtNrUpdate()
        Dim oRow As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
        Dim l_newBewegungsart
        l_newBewegungsart = GetBewegungsart()
        ' Rewrites the movement type from the radio buttons and looks up the cost price for the
        ' row's current ArtNr each time the article changes.
        oRow.Vorgangstyp = l_newBewegungsart
        oRow.EKPreis = ModuleLager.getEinstandsPreis(oRow.ArtNr, 0)
        With oRow

            ' Only fills the transaction number when it is empty, so one typed by the user is
            ' kept.
            If .IsVorgangsnummerNull Then
                .Vorgangsnummer = Format(Today, "yyyyMMdd")
            End If
            If l_newBewegungsart = "LK" Then
                ' Lagerkosten
                ' Keine Stückzahl, da nur Kosten verbucht werden sollen.
                .Stk = 0
                .GewichtNetto = 0
                .GewichtBrutto = 0
                .GewichtTara = 0
                .Einheiten = 0

            End If

        End With
    End Sub
#End Region

    Private Sub NeueArtNrEingegeben(ByVal ArtNr As Integer)
        Dim oRow As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
        oRow.ArtNr = ArtNr
        ' Quantity defaults to 1; ArtNrUpdate below sets it back to 0 when the type is LK.
        oRow.Stk = 1
        oRow.Datum = Now
        oRow.LagerOrt = letzterLagerort
        oRow.LieferantNr = letzterLieferant

        'Seriennummer muß eingegeben werden werden oder generiert
        If cbDruckeBarcode.Checked = False Then
            Dim scmd As New MySql.Data.MySqlClient.MySqlCommand("select Seriennummer from grArtikel where ArtNr=@ArtNr")
            scmd.Parameters.AddWithValue("ArtNr", oRow.ArtNr)
            Dim SeriennummerNoetig = FirstRow(scmd)
            ' The query result is acted on only when it is a Boolean True; a missing row or any
            ' other type leaves the checkbox unchanged.
            If TypeOf SeriennummerNoetig Is Boolean AndAlso SeriennummerNoetig Then
                MsgBox("ArtNr '" & oRow.ArtNr & "' benötigt eine Seriennummer. " & vbCr & " Bitte Lieferant auswählen." & vbCr & " Das Programm wird Barcodes generieren.", MsgBoxStyle.Information)
                cbDruckeBarcode.Checked = True
            End If
        End If

        ArtNrUpdate()
    End Sub
    Private Sub cmdLagerEingang_Click()
        Try
            ' Posting depends on a successful save; after Buchen the form reloads so the grid
            ' shows the stored state.
            If SaveEdits() Then
                Buchen(cbDruckeBarcode.Checked)
                Lagerbuchung_Load(Nothing, Nothing)
            Else
                MsgBox("Bitte die Einträge prüfen!")
            End If
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Private Sub SerienNrOriginal_TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SerienNrOriginal_TextBox.KeyUp
        Try
            Dim ReturnEingeben As Boolean = VarValue_Default("BARCODE_SCANNER_SENDS_RUTURN", "True") = "True"
            ' With the setting at "True", keys are ignored until Return arrives from the scanner;
            ' with any other value every key release triggers a lookup of the text typed so far.
            If Not ReturnEingeben Or e.KeyValue = Keys.Return Then
                cbDruckeBarcode.Checked = True ' falls von Hand eingegeben
                Dim Seriennummer = sender.Text
                Dim ArtNrText = GetArtNrNachSeriennummer(Seriennummer)

                'Seriennummern nur hier einscannen. Also kein Wareneingang notwendig.
                If ArtNrText <> "" Then
                    ' Implicit conversion; non-numeric text throws and is reported by the catch
                    ' block.
                    Dim ArtNr As Integer = ArtNrText
                    ArtikelControl1.ArtNr = ArtNr
                    Dim lb As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
                    lb.ArtNr = ArtNr
                End If
            End If

        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
    Private Sub ArtikelControl1_SerialNrErkannt(ByVal SerialNr As Object) Handles ArtikelControl1.SerialNrErkannt
        ' Stores the recognised serial on the current row and mirrors it into the text box, then
        ' moves on to quantity entry.
        With CType(LagerlagerbuchungBindingSource.Current.row, dsLager.lagerlagerbuchungRow)
            .Seriennr = SerialNr
        End With

        SerienNrOriginal_TextBox.Text = SerialNr

        StkTextBox.Focus()
    End Sub

    Private Sub StkTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StkTextBox.KeyPress
        ' Enter in the quantity box finishes the row and starts a new position.
        If e.KeyChar = Chr(13) Then
            ButtonPositionEinfuegen_Click(sender, e)
        End If
    End Sub
    Private Function GetBewegungsart()
        ' Defaults to LE when no button is checked; if several were checked, the last test (LA)
        ' wins.
        Dim l_newBewegungsart = "LE"
        If LagerkostenRadioButton.Checked Then l_newBewegungsart = "LK"
        If EingangRadioButton.Checked Then l_newBewegungsart = "LE"
        If AusgangRadioButton.Checked Then l_newBewegungsart = "LA"
        Return l_newBewegungsart
    End Function

    Private Sub GewichtNetto_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GewichtNetto_TextBox.TextChanged
        Try
            Dim oRow As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
            If Not oRow Is Nothing Then
                Dim Netto = CType(sender, TextBox).Text
                ' Empty text is skipped so clearing the box doesn't try to convert an empty
                ' string.
                If Not Netto = "" Then
                    oRow.GewichtNetto = Netto
                    ' Tara is derived as Brutto minus Netto, e.g. Brutto 12 and Netto 10 give Tara
                    ' 2, which is written back to the tara box.
                    oRow.GewichtTara = oRow.GewichtBrutto - oRow.GewichtNetto
                    GewichtTarra_TextBox.Text = oRow.GewichtTara
                End If
            End If
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub LieferantControl1_IDNRChanged(ByVal IDNR As Integer) Handles LieferantControl1.IDNRChanged
        ' Only positive numbers are remembered; zero or a negative value keeps the previous
        ' supplier.
        If IDNR > 0 Then
            letzterLieferant = IDNR
            Dim oRow As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
            If Not oRow Is Nothing Then
                oRow.LieferantNr = letzterLieferant
            End If
        End If
    End Sub

    Private Sub LagerortControl1_LagerNrChanged(ByVal LagerNr As Integer) Handles LagerortControl1.LagerNrChanged
        ' Same rule as for the supplier: only positive location numbers replace the remembered one
        ' and the current row's location.
        If LagerNr > 0 Then
            letzterLagerort = LagerNr
            Dim oRow As dsLager.lagerlagerbuchungRow = LagerlagerbuchungBindingSource.Current.row
            If Not oRow Is Nothing Then
                oRow.LagerOrt = letzterLagerort
            End If
        End If
    End Sub

    Private Sub DataGridViewLagerLagerbuchung_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewLagerLagerbuchung.DataError
        Try
            ' Handling DataError prevents the grid's default error dialog; the error is only
            ' written to debug output.
            Debug.Print(e.ToString)
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub
End Class
