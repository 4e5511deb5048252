Imports MySql.Data.MySqlClient

''' <summary>
''' Named settings in table ofvars (Name, Wert). Without a connection CurrentDB is used.
''' </summary>
Public Module FunctionsVars

    ''' <summary>The stored value, or defaultValue when the var is absent or NULL.</summary>
    Public Function VarValue_Default(ByVal name As String, ByVal defaultValue As String, Optional ByVal conn As MySqlConnection = Nothing) As String
        Dim cmd As New MySqlCommand("select Wert from ofvars where Name = @Name", conn)
        cmd.Parameters.AddWithValue("Name", name)
        Dim wert As Object = FirstRow(cmd)
        If IsNull(wert) Then Return defaultValue
        Return CStr(wert)
    End Function

    Public Function VarValue_DefaultBool(ByVal name As String, ByVal defaultValue As Boolean) As Boolean
        Return CBool(VarValue_Default(name, CStr(defaultValue)))
    End Function

    ''' <summary>Stores "True" or "False"; a missing var is added.</summary>
    Public Sub SetVarValueBool(ByVal name As String, ByVal value As Boolean, Optional ByVal conn As MySqlConnection = Nothing)
        Dim cmd As New MySqlCommand("update ofvars set Wert = @Wert where Name = @Name", conn)
        cmd.Parameters.AddWithValue("Name", name)
        cmd.Parameters.AddWithValue("Wert", CStr(value))
        ConnectCommand(cmd)
        If cmd.ExecuteNonQuery() = 0 Then
            cmd.CommandText = "insert into ofvars (Id, Name, Wert) select ifnull(max(Id), 0) + 1, @Name, @Wert from ofvars"
            cmd.ExecuteNonQuery()
        End If
    End Sub

End Module
