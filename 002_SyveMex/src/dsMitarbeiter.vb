Partial Class dsMitarbeiter
End Class
