''' <summary>
''' Keeps process-wide session values. Setting MitarbeiterID always raises MitarbeiterIDChanged,
''' even when the value is unchanged. KundenIDNRChanged fires only when the customer number actually
''' differs. LastLogin starts one day before the module is first used.
''' </summary>
Public Module ModuleGlobals
    Public Username As String

    Private _mitarbeiterID As Integer
    Public Property MitarbeiterID As Integer
        Get
            Return _mitarbeiterID
        End Get
        Set(value As Integer)
            _mitarbeiterID = value
            RaiseEvent MitarbeiterIDChanged(_mitarbeiterID)
        End Set
    End Property

    Public Event MitarbeiterIDChanged(ByVal MitarbeiterId As Integer)

    Private _kundenIDNR As Integer
    Public Property KundenIDNR As Integer
        Get
            Return _kundenIDNR
        End Get
        Set(value As Integer)
            Dim changed As Boolean = (value <> _kundenIDNR)
            _kundenIDNR = value
            If changed Then
                RaiseEvent KundenIDNRChanged(value)
            End If
        End Set
    End Property

    Public Event KundenIDNRChanged(ByVal KundenIDNR As Integer)

    Public Language As Integer
    Public Branche As Integer

    Public LastLogin As Date = Now.AddDays(-1)

End Module
