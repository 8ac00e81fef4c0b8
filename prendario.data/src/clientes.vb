' Loads a single row from the clientes table at construction time, matched by the given curp
' value, and exposes its four columns through read-only properties. The constructor runs a
' parameterized query through the private consulta helper. That helper opens a connection from
' parametros.ConnectionString for that one call, so an instance keeps the values and no
' connection.
Imports System.Data
Imports Npgsql

Public Class clientes

    Private _Curp As String
    Private _Nombre As String
    Private _Domicilio As String
    Private _Telefono As String

    Sub New(ByVal curp As String)
        Dim rs As DataTable = consulta("select * from clientes where curp = @curp limit 1", New NpgsqlParameter("@curp", curp))
        ' When no row matches, Rows(0) throws, so construction fails instead of producing an empty
        ' customer.
        With rs.Rows(0)
            _Curp = .Item("curp")
            _Nombre = .Item("nombre")
            _Telefono = .Item("telefono")
            _Domicilio = .Item("domicilio")
        End With
    End Sub

    Private Shared Function consulta(ByVal sql As String, ByVal ParamArray parametrosSql() As NpgsqlParameter) As DataTable
        Dim result As New DataTable
        Using conn As New NpgsqlConnection(parametros.ConnectionString)
            Using adap As New NpgsqlDataAdapter(sql, conn)
                adap.SelectCommand.Parameters.AddRange(parametrosSql)
                conn.Open()
                adap.Fill(result)
                conn.Close()
            End Using
        End Using
        Return result
    End Function

    ReadOnly Property curp() As String
        Get
            Return Me._Curp
        End Get
    End Property

    ReadOnly Property nombre() As String
        Get
            Return Me._Nombre
        End Get
    End Property

    ReadOnly Property telefono() As String
        Get
            Return Me._Telefono
        End Get
    End Property

    ReadOnly Property domicilio() As String
        Get
            Return Me._Domicilio
        End Get
    End Property


End Class
