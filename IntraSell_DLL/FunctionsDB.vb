Imports MySql.Data.MySqlClient

''' <summary>
''' Data access on the shared connection. A command without a connection gets CurrentDB; a closed
''' connection handed in is opened and left open for the caller's next commands.
''' </summary>
Public Module FunctionsDB

    ''' <summary>The shared connection; IntraSellConn.Init sets it.</summary>
    Public CurrentDB As MySqlConnection

    Public Function NewMySQLConn(ByVal connString As String) As MySqlConnection
        Return New MySqlConnection(connString)
    End Function

    ''' <summary>True for Nothing and for DBNull.</summary>
    Public Function IsNull(ByVal value As Object) As Boolean
        Return value Is Nothing OrElse IsDBNull(value)
    End Function

    ''' <summary>The first cell of the result, Nothing when there is no row.</summary>
    Public Function FirstRow(ByVal cmd As MySqlCommand) As Object
        ConnectCommand(cmd)
        Return cmd.ExecuteScalar()
    End Function

    Public Function FirstRow(ByVal sql As String) As Object
        Return FirstRow(New MySqlCommand(AccessToMySql(sql)))
    End Function

    ''' <summary>
    ''' The next free key: the highest keyField of the rows matching where ("" = all rows) plus one,
    ''' 1 when there is none. With nextKey False the highest key itself (0 when none) is returned.
    ''' </summary>
    Public Function NextId(ByVal table As String, ByVal keyField As String, ByVal where As String, ByVal nextKey As Boolean) As Object
        Dim sql As String = "select max(" & keyField & ") from " & table
        If where <> "" Then sql &= " where " & where

        Dim maxKey As Object = FirstRow(sql)
        Dim result As Integer = If(IsNull(maxKey), 0, CInt(maxKey))
        If nextKey Then result += 1
        Return result
    End Function

    Public Function OpenRecordsetInMemory(ByVal cmd As MySqlCommand) As DataTable
        ConnectCommand(cmd)
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Reads on a connection of its own (same connection string), closed afterwards.</summary>
    Public Function OpenRecordsetInMemoryWithNewConnection(ByVal cmd As MySqlCommand) As DataTable
        Using conn As MySqlConnection = NewMySQLConn(If(cmd.Connection, CurrentDB).ConnectionString)
            cmd.Connection = conn
            Return OpenRecordsetInMemory(cmd)
        End Using
    End Function

    ''' <summary>Gives a command without connection the shared one and opens a closed connection.</summary>
    Public Sub ConnectCommand(ByVal cmd As MySqlCommand)
        If cmd.Connection Is Nothing Then cmd.Connection = CurrentDB
        If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
    End Sub

    ''' <summary>Access-style [names] become MySQL `names`.</summary>
    Friend Function AccessToMySql(ByVal sql As String) As String
        Return sql.Replace("["c, "`"c).Replace("]"c, "`"c)
    End Function

End Module
