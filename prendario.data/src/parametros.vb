Public Class parametros
    ''' <summary>
    ''' Host and password come from the per-user server and password settings; CommandTimeout is in
    ''' seconds.
    ''' </summary>
    Public Shared Function ConnectionString()
        Dim connString As New Npgsql.NpgsqlConnectionStringBuilder
        connString.Host = LocalServer()
        connString.UserName = "postgres"
        connString.Password = GetSetting("prendario", "keys", "password")
        connString.Database = "dorronor"
        connString.CommandTimeout = 1000
        Return connString.ConnectionString
    End Function

    ''' <summary>
    ''' A missing setting is created so later calls find a value.
    ''' </summary>
    Public Shared Function LocalServer() As String
        Dim lServer As String
        lServer = GetSetting("prendario", "keys", "server")
        If lServer.Length = 0 Then
            SaveSetting("prendario", "keys", "server", "server")
            lServer = "server"
        End If
        Return lServer
    End Function

End Class
