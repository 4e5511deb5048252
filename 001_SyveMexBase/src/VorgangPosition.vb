''' <summary>
''' One line of the document being processed (VorgangInBearbeitung.Positionen).
''' </summary>
Public Class VorgangPosition
End Class
