' Records cash movements in tanda_cajas, one row per call. cargo puts the amount in the cargo
' column with abono set to zero, and abono does the reverse. Both format the amount, date and time
' into the insert text and bind cuenta, concepto and the upper-cased Windows user name as
' parameters. The statement then runs through consulta, which opens a connection for that one
' statement.
Imports System.Data
Imports Npgsql
Public Class tanda_caja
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

    Sub cargo(ByVal importe As Double, ByVal concepto As String, ByVal cuenta As String, ByVal fecha As DateTime, ByVal hora As DateTime)
        Dim sql_cargo As String

        sql_cargo = "insert into tanda_cajas(cargo,abono,cuenta,fecha,hora,usuario,concepto) {0}"

        ' Date and time come from separate arguments: only the yyyy-MM-dd part of fecha and only
        ' the HH:mm:ss part of hora are used. An hora of 2:05:09 pm is written as 14:05:09.
        sql_cargo = String.Format(sql_cargo, _
                String.Format("values({0},{1},@cuenta,'{2}','{3}',@usuario,@concepto)", _
                    importe, 0, fecha.ToString("yyyy-MM-dd"), hora.ToString("HH:mm:ss")))

        consulta(sql_cargo, New NpgsqlParameter("@cuenta", cuenta), New NpgsqlParameter("@usuario", Environment.UserName.ToUpper), New NpgsqlParameter("@concepto", concepto))


    End Sub

    Sub abono(ByVal importe As Double, ByVal concepto As String, ByVal cuenta As String, ByVal fecha As DateTime, ByVal hora As DateTime)
        Dim sql_abono As String

        sql_abono = "insert into tanda_cajas(cargo,abono,cuenta,fecha,hora,usuario,concepto) {0}"

        sql_abono = String.Format(sql_abono, _
                String.Format("values({0},{1},@cuenta,'{2}','{3}',@usuario,@concepto)", _
                    0, importe, fecha.ToString("yyyy-MM-dd"), hora.ToString("HH:mm:ss")))

        consulta(sql_abono, New NpgsqlParameter("@cuenta", cuenta), New NpgsqlParameter("@usuario", Environment.UserName.ToUpper), New NpgsqlParameter("@concepto", concepto))

    End Sub
End Class
