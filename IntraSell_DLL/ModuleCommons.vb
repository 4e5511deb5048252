Imports MySql.Data.MySqlClient

Public Module ModuleCommons

    ''' <summary>
    ''' A reader on a connection of its own, so that it does not block commands on CurrentDB.
    ''' Closing the reader closes that connection.
    ''' </summary>
    Public Function OpenRecordset(ByVal sql As String) As MySqlDataReader
        Dim conn As MySqlConnection = NewMySQLConn(CurrentDB.ConnectionString)
        conn.Open()
        Dim cmd As New MySqlCommand(AccessToMySql(sql), conn)
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Stores the file's name as given as a document of the record that TabelleName and
    ''' FilterString name; the document opens from that name.
    ''' </summary>
    Public Sub DokumentSpeichern(ByVal TabelleName As String, ByVal FilterString As String, ByVal FileName As String)
        Dim cmd As New MySqlCommand("insert into ofDokumente (TabelleName, FilterString, DokumenteName) values (@TabelleName, @FilterString, @DokumenteName)")
        cmd.Parameters.AddWithValue("TabelleName", TabelleName)
        cmd.Parameters.AddWithValue("FilterString", FilterString)
        cmd.Parameters.AddWithValue("DokumenteName", FileName)
        ConnectCommand(cmd)
        cmd.ExecuteNonQuery()
    End Sub

    Public Sub DokumentLoeschen(ByVal Id As Integer)
        Dim cmd As New MySqlCommand("delete from ofDokumente where Id = @Id")
        cmd.Parameters.AddWithValue("Id", Id)
        ConnectCommand(cmd)
        cmd.ExecuteNonQuery()
    End Sub

End Module
