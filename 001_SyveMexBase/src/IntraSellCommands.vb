''' <summary>
''' Declares a fixed set of command names as an Integer-backed enum, numbered from 0 in declaration
''' order, so Neu is 0 and VorgangExportieren is 24.
''' </summary>
Public Enum IntraSellCommands
    Neu
    Print
    Info
    Importiert
    Abschliessen
    AbschliessenOhneRechnung
    Open
    Status
    Ring
    _call
    StammdatenGeaendert
    Reminder
    OpenVorgang
    Lagerbuchung
    LagerbuchungenFürVorgang
    ÖffneArtikelMaske
    Zahlungseingang
    Absagen
    AutomatischerReport
    EtikettenDruck
    VorgangDetailsGeändert
    VersandBerechnen
    RechnungAbschliessen
    VorgangArchivieren
    ''' <summary>
    ''' Members added after this one leave existing values unchanged, while inserting or reordering
    ''' earlier members shifts every later number.
    ''' </summary>
    VorgangExportieren
End Enum
