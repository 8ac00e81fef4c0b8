' Saves a receipt as one tanda_tickets row per TicketData line, with all rows sharing the
' reference that save returns. A TandaTicket is built with its lines and payment figures. save
' either creates a new reference or, when update is 1, reuses the given one and reloads pago and
' cambio from an existing row with that reference. Each inserted row stores pago and cambio as a
' two-element array literal in the otro column.
Imports System.Data
Imports Npgsql
Public Class tickets

    Public Class TandaTicket
        Public Class TicketData

            Private _Importe As Double
            Private _Descripcion As String

            Public Property Importe() As Double
                Get
                    Return _Importe
                End Get
                Set(ByVal value As Double)
                    _Importe = value
                End Set
            End Property
            Public Property Descripcion() As String
                Get
                    Return _Descripcion
                End Get
                Set(ByVal value As String)
                    _Descripcion = value
                End Set
            End Property

        End Class

        Private _Datos() As TicketData
        Private _total As Double
        Private _pago As Double
        Private _cambio As Double
        ''' <summary>
        ''' Only the value 1 makes save reuse _ref. Any other value, including the default 0,
        ''' produces a fresh reference.
        ''' </summary>
        Private _update As Integer
        Private _ref As String

        Public Sub New(ByVal datos() As TicketData, ByVal total As Double, ByVal pago As Double, ByVal cambio As Double, Optional ByVal update As Integer = 0, Optional ByVal ref As String = "")
            _Datos = datos
            _total = total
            _pago = pago
            _cambio = cambio
            _update = update
            _ref = ref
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

        Function save() As String
            Dim ref As String
            Dim estatus As Integer
            ' New receipts get a fifteen-digit reference from the clock, year to millisecond.
            ref = Now.ToString("yyMMddHHmmssfff")

            estatus = 1
            If _update = 1 Then
                estatus = 0
                ref = _ref
                Dim sql As String
                Dim rs As DataTable

                ' Takes the text after '=' in the first and second elements of otro, which mirrors
                ' the pago=x,cambio=y layout written below. If no row matches, the pago and cambio
                ' given to the constructor are kept.
                sql = "select split(otro[1],'=',2) as pago, split(otro[2],'=',2) as cambio from tanda_tickets where referencia = @ref limit 1"
                rs = consulta(sql, New NpgsqlParameter("@ref", ref))
                If rs.Rows.Count > 0 Then
                    _pago = rs.Rows(0).Item("pago")
                    _cambio = rs.Rows(0).Item("cambio")

                End If

            End If

            For Each item As TicketData In _Datos

                Dim otros As String
                otros = String.Format("pago={0},cambio={1}", _pago, _cambio)

                ' The braces and quotes make a PostgreSQL array literal, so pago 100 and cambio 20
                ' are stored as {pago=100,cambio=20}.
                otros = "'{" & otros & "}'"

                Dim sql As String
                sql = "insert into tanda_tickets (concepto,importe,fecha,referencia,estatus, otro) values(@concepto,'{0}',current_date,@referencia,{1},{2});"
                sql = String.Format(sql, item.Importe, estatus, otros)

                consulta(sql, New NpgsqlParameter("@concepto", item.Descripcion), New NpgsqlParameter("@referencia", ref))

                ' In update mode each line is inserted with estatus 0. This statement then sets
                ' estatus to 1 on every row with the reference, old and new, and it runs again
                ' after each line.
                If estatus = 0 Then
                    sql = "update tanda_tickets set estatus = 1 where referencia = @ref"
                    consulta(sql, New NpgsqlParameter("@ref", ref))

                End If


            Next

            Return ref

        End Function
    End Class
End Class
