''' <summary>
''' Holds the state of one business transaction being worked on, identified by a type string and a
''' number, and derives from EventArgs so it can be passed as event data. Its constructors build it
''' from type and number alone, with customer and note, or from either of two typed data-set rows.
''' Payment amounts, Laufnummer, Preisliste, the route fields and the positions are not set by any
''' constructor.
''' </summary>
Public Class VorgangInBearbeitung
    Inherits EventArgs

    Public Property Typ As String

    Public Property Nummer As Integer

    Public Property KundNr As Integer

    Public Property MitarbeiterNr As Integer

    Public Property GegebenBar As Decimal

    Public Property Resto As Decimal

    Public Property Abgeschlossen As Boolean = False

    Public Property Ausgedruckt As Boolean = False

    Public Property Bezahlt As Boolean = False
    Public Property ZahlungsMethode As String

    Public Property ZahlungsBedingung As String

    Public Property LieferMethode As String

    Public Property Notiz As String

    Public Property Laufnummer As Integer

    Public Property Status As String

    Public Property SummeBrutto As Decimal

    Public Property Preisliste As String

    Public Property LieferLandISO2 As String

    Public Property Woher As String

    Public Property Wohin As String

    ''' <summary>
    ''' Starts as an empty list, so positions can be added without a null check.
    ''' </summary>
    Public Property Positionen As New List(Of VorgangPosition)

    Public Sub New(Typ As String, Nummer As Integer)
        Me.Typ = Typ
        Me.Nummer = Nummer
    End Sub

    Public Sub New(Typ As String, Nummer As Integer, KundNr As Integer, Notiz As String)
        Me.Typ = Typ
        Me.Nummer = Nummer
        Me.KundNr = KundNr
        Me.Notiz = Notiz
    End Sub

    ''' <summary>
    ''' Nullable columns are copied only when set; otherwise the properties keep their defaults, 0
    ''' or Nothing.
    ''' </summary>
    Public Sub New(row As dsVorgaenge.buchvorgangRow)
        Typ = row.Typ
        Nummer = row.Nummer
        KundNr = row.KundNr
        Notiz = row.Notiz
        If Not row.IsMitarbeiterNrNull Then MitarbeiterNr = row.MitarbeiterNr
        Abgeschlossen = row.Abgeschlossen
        Bezahlt = row.Bezahlt
        Ausgedruckt = row.Ausgedruckt
        If Not row.IsTransportMethodeNull Then LieferMethode = row.TransportMethode
        If Not row.IsZahlungsMethodeNull Then ZahlungsMethode = row.ZahlungsMethode
        If Not row.IsZahlungsbedingungNull Then ZahlungsBedingung = row.Zahlungsbedingung
        If Not row.IsStatusNull Then Status = row.Status
        If Not row.IsSummeBruttoNull Then SummeBrutto = row.SummeBrutto
    End Sub


    ''' <summary>
    ''' Unlike the other row constructor, this one copies transport, payment and note columns
    ''' without null checks and never sets Status.
    ''' </summary>
    Public Sub New(row As dsVorgaenge.buchVorgangListeRow)
        Typ = row.Typ
        Nummer = row.Nummer
        KundNr = row.KundNr
        If Not row.IsMitarbeiterNrNull Then MitarbeiterNr = row.MitarbeiterNr
        Abgeschlossen = row.Abgeschlossen
        Ausgedruckt = row.Ausgedruckt
        Bezahlt = row.Bezahlt
        LieferMethode = row.TransportMethode
        ZahlungsMethode = row.ZahlungsMethode
        ZahlungsBedingung = row.Zahlungsbedingung
        Notiz = row.Notiz
        If Not row.IsSummeBruttoNull Then SummeBrutto = row.SummeBrutto
    End Sub

    ''' <summary>
    ''' Type and number joined by a hyphen; Typ "X" with Nummer 42 gives "X-42".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Typ & "-" & Nummer
    End Function

End Class
