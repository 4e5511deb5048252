''' <summary>
''' Holds an id, a document name, a table name and a filter string, with no behavior of its own.
''' </summary>
Public Class Dokument
    Public Property Id As Integer
    Public Property DokumenteName As String
    Public Property TableName As String
    Public Property FilterString As String
End Class
