''' <summary>
''' The SQL and table names behind the print of a document (Vorgang): a document's type (Typ) and
''' number (Nummer) identify it.
''' </summary>
Public Module ModuleBuchVorgangDruck

    ''' <summary>
    ''' The SQL of the document's header: IDNR (the customer), Datum, Nummer, SummeBrutto. The values
    ''' are part of the SQL text, because callers put it into SQL of their own.
    ''' </summary>
    Public Function GetRecSource(ByVal Typ As String, ByVal Nummer As Long) As String
        Return "SELECT KundNr AS IDNR, Datum, Nummer, SummeBrutto FROM " & GetVorgangTableForType(Typ) _
            & " WHERE Typ='" & Typ.Replace("\", "\\").Replace("'", "''") & "' AND Nummer=" & Nummer
    End Function

    ''' <summary>The table of the documents of a type: all types share buchvorgang.</summary>
    Public Function GetVorgangTableForType(ByVal Typ As String) As String
        Return "buchvorgang"
    End Function

    ''' <summary>The table of the document lines of a type: all types share buchvorgang-artikel.</summary>
    Public Function GetVorgangArtikelTableForType(ByVal Typ As String) As String
        Return "buchvorgang-artikel"
    End Function

End Module
