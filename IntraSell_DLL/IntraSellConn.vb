Imports MySql.Data.MySqlClient

''' <summary>
''' The program's connection to the database. Init makes it the shared CurrentDB.
''' </summary>
Public Class IntraSellConn

    Public MySQLConn As New MySqlConnection
    Public ReadOnly vars As New IntraSellVars
    Public ReadOnly preise As New IntraSellPreise

    ''' <summary>An open connection keeps its current connection string.</summary>
    Public Sub Init(ByVal connString As String)
        If MySQLConn.State <> ConnectionState.Open Then
            MySQLConn.ConnectionString = connString
        End If
        CurrentDB = MySQLConn
    End Sub

End Class

Public Class IntraSellVars

    Public Function FirstRow(ByVal cmd As MySqlCommand) As Object
        Return FunctionsDB.FirstRow(cmd)
    End Function

    Public Function NextId(ByVal table As String, ByVal keyField As String, ByVal where As String, ByVal nextKey As Boolean) As Object
        Return FunctionsDB.NextId(table, keyField, where, nextKey)
    End Function

End Class

Public Class IntraSellPreise

    ''' <summary>
    ''' The net price of an article: the price list's price from `grartikel-vkpreisperselection`
    ''' where one is stored, else grArtikel.PreisATS (0 when neither is set).
    ''' </summary>
    Public Function GetPreis(ByVal KundNr As Integer, ByVal ArtNr As Integer, ByVal Stk As Double, ByVal Preisliste As String, ByVal Datum As Date) As Double
        Dim cmd As New MySqlCommand("select vkpreis from `grartikel-vkpreisperselection` where ArtNr = @ArtNr and PreislisteName = @Preisliste")
        cmd.Parameters.AddWithValue("ArtNr", ArtNr)
        cmd.Parameters.AddWithValue("Preisliste", Preisliste)
        Dim preis As Object = FunctionsDB.FirstRow(cmd)

        If IsNull(preis) Then
            cmd = New MySqlCommand("select PreisATS from grArtikel where ArtNr = @ArtNr")
            cmd.Parameters.AddWithValue("ArtNr", ArtNr)
            preis = FunctionsDB.FirstRow(cmd)
        End If

        If IsNull(preis) Then Return 0
        Return CDbl(preis)
    End Function

End Class
