' Stand-in for the Registrierkassa cash register with its signature unit: the receipt and its positions.

Namespace Registrierkassa.Model

    Public Class Beleg
        Public Datum As Date
        Public FortlaufendeNummer As Long
        Public Umsatz As Decimal
        Public Bemerkung As String
        Public SignaturwertUnsigniert As String

        Friend ReadOnly Positionen As New List(Of Position)

        Public Sub AddPosition(ByVal position As Position)
            Positionen.Add(position)
        End Sub
    End Class

    Public Class Position
        Friend ReadOnly Id As Integer
        Friend ReadOnly Bezeichnung As String
        Friend ReadOnly PreisNetto As Decimal
        Friend ReadOnly Stk As Decimal
        Friend ReadOnly MwSt As Decimal

        Public Sub New(ByVal id As Integer, ByVal Bezeichnung As String, ByVal PreisNetto As Decimal, ByVal Stk As Decimal, ByVal MwSt As Decimal)
            Me.Id = id
            Me.Bezeichnung = Bezeichnung
            Me.PreisNetto = PreisNetto
            Me.Stk = Stk
            Me.MwSt = MwSt
        End Sub
    End Class

End Namespace
