Imports MySql.Data.MySqlClient

' The tests share one database and the program's one connection: they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The test database: the connection string of the shipped App.config, and plain SQL for setting up and checking rows.
''' </summary>
Public Module TestDb

    Public ReadOnly Property ConnectionString As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("SyveMex.My.MySettings.intrasell_daten_2_ConnectionString").ConnectionString
        End Get
    End Property

    Public Function Execute(ByVal sql As String, ParamArray args() As Object) As Integer
        Using conn As New MySqlConnection(ConnectionString), cmd As MySqlCommand = MakeCommand(conn, sql, args)
            conn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ParamArray args() As Object) As Object
        Using conn As New MySqlConnection(ConnectionString), cmd As MySqlCommand = MakeCommand(conn, sql, args)
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Connects the program's shared connection to the test database, as the program's start does, and points the
    ''' typed TableAdapters at it (Mono's settings provider reads no connectionStrings section in the test host).
    ''' </summary>
    Public Sub Verbinden()
        SyveMex_Base.ModuleGlobal.SetConnection(ConnectionString)
        Global.SyveMex.My.MySettings.Default("intrasell_daten_2_ConnectionString") = ConnectionString
    End Sub

    ''' <summary>Runs the action while a timer closes every message box it opens.</summary>
    Public Sub MitMeldungenSchliessen(ByVal action As Action)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If f.GetType().Name = "MessageBoxForm" Then f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>Parameters are named @p0, @p1, ... in the order given.</summary>
    Private Function MakeCommand(ByVal conn As MySqlConnection, ByVal sql As String, ByVal args() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, conn)
        For i As Integer = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, args(i))
        Next
        Return cmd
    End Function

End Module
