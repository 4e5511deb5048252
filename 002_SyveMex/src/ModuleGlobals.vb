''' <summary>
''' Session-wide values, shared by every form for the whole process.
''' </summary>
Public Module ModuleGlobals
    Public MitarbeiterID As Integer
    Public Username As String

    'Kundendaten aus dem Kundenauswahl auf Anmeldungsfenster
    Public KundenIDNR As Integer ' Datenbanknummer des Kunden
    Public Branche As Integer
    Public Language As Integer '1-Deutsch; 2-Englisch; 3-Bulgarisch,...

End Module
