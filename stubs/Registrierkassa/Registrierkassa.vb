' Stand-in for the Registrierkassa cash register with its signature unit (a device that cannot be had here).
' It keeps its receipt journal in a file and signs a receipt with a plain text made of the receipt's own data.

Namespace Registrierkassa

    Public Class Registrierkassa

        Private Const KassenId As String = "KASSE1"
        Private Const JournalFile As String = "Registrierkassa.journal"

        ''' <summary>Raised for each receipt that the register's administration creates.</summary>
        Public Shared Event BelegErstellt(ByVal sender As Object, ByVal args As EventArgs)

        ''' <summary>
        ''' Signs the receipt and adds it to the journal. The unsigned signature value is register,
        ''' number, date and the gross amounts by VAT rate (20, 10, 13, 0 %, other), joined by "_".
        ''' </summary>
        Public Function DruckeBeleg(ByVal beleg As Model.Beleg) As Model.Beleg
            Dim betraege(4) As Decimal
            For Each p As Model.Position In beleg.Positionen
                Dim brutto As Decimal = Math.Round(p.PreisNetto * p.Stk * (100 + p.MwSt) / 100, 2)
                Dim satz As Integer = Array.IndexOf(New Decimal() {20, 10, 13, 0}, p.MwSt)
                betraege(If(satz < 0, 4, satz)) += brutto
            Next

            Dim teile As New List(Of String) From {KassenId, CStr(beleg.FortlaufendeNummer), beleg.Datum.ToString("yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)}
            For Each betrag As Decimal In betraege
                teile.Add(betrag.ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            Next
            beleg.SignaturwertUnsigniert = String.Join("_", teile)

            System.IO.File.AppendAllText(JournalFile, beleg.SignaturwertUnsigniert & Environment.NewLine)
            Return beleg
        End Function

        ''' <summary>The register's administration: a window whose button creates the month receipt.</summary>
        Public Sub KassaVerwaltung(ByVal parent As Form)
            Dim fenster As New Form With {.Text = "Kassaverwaltung", .Width = 280, .Height = 110}
            Dim monatsbeleg As New Button With {.Text = "Monatsbeleg erstellen", .Dock = DockStyle.Fill}
            AddHandler monatsbeleg.Click, Sub() MonatsbelegErstellen()
            fenster.Controls.Add(monatsbeleg)
            fenster.Show(parent)
        End Sub

        ''' <summary>The month receipt: no positions, the number after the journal's last receipt.</summary>
        Private Sub MonatsbelegErstellen()
            Dim nummer As Long = 1
            If System.IO.File.Exists(JournalFile) Then
                Dim zeilen() As String = System.IO.File.ReadAllLines(JournalFile)
                If zeilen.Length > 0 Then nummer = CLng(zeilen(zeilen.Length - 1).Split("_"c)(1)) + 1
            End If

            Dim beleg As New Model.Beleg With {.Datum = Now, .FortlaufendeNummer = nummer, .Bemerkung = "Monatsbeleg"}
            RaiseEvent BelegErstellt(Me, New BelegEventArgs(DruckeBeleg(beleg)))
        End Sub

    End Class

    Public Class BelegEventArgs
        Inherits EventArgs

        Public beleg As Model.Beleg

        Public Sub New(ByVal beleg As Model.Beleg)
            Me.beleg = beleg
        End Sub
    End Class

End Namespace
