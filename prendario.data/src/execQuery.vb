' Runs a query string once, in the constructor, and fills a DataTable over a connection opened and
' closed there. QueryResult then returns those rows.
Imports System.Data
Imports Npgsql
Public Class execQuery

    Private _result As DataTable

    Sub New(ByVal query As String)
        _result = New DataTable
        Using conn As New NpgsqlConnection(parametros.ConnectionString)
            Using adap As New NpgsqlDataAdapter(query, conn)
                conn.Open()
                adap.Fill(_result)
                conn.Close()
            End Using
        End Using
    End Sub

    ReadOnly Property QueryResult() As DataTable
        Get
            Return _result
        End Get
    End Property

End Class
