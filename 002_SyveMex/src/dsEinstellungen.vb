' Extends the dataset's ofvars table with an empty row-changing handler and a helper that turns a
' Boolean into text.
Partial Class dsEinstellungen

    Partial Class ofvarsDataTable


        Private Sub ofvarsDataTable_ofvarsRowChanging(sender As System.Object, e As ofvarsRowChangeEvent) Handles Me.ofvarsRowChanging

        End Sub
        ''' <summary>
        ''' Returns "True" or "False", since a plain Boolean always matches one of the first two
        ''' tests; w is only read, never reassigned.
        ''' </summary>
        Public Function ToBooleanString(ByRef w As Boolean) As String
            If w = True Then
                Return "True"
            ElseIf w = False Then
                Return "False"
            Else
                Return "Null"
            End If

        End Function
    End Class

End Class
