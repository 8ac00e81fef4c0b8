' Reads every row of tanda_tandas into an array of DatosTanda holders, each carrying one row's
' pago, comision and importe as Double values. TandasDisponibles runs the query through execQuery
' and copies the columns by name.
Imports System.Data
Public Class tanda

    Public Class DatosTanda
        Private _pago As Double
        Private _comision As Double
        Private _importe As Double

        Property pago() As Double
            Get
                Return _pago
            End Get
            Set(ByVal value As Double)
                _pago = value
            End Set
        End Property

        Property comision() As Double
            Get
                Return _comision
            End Get
            Set(ByVal value As Double)
                _comision = value
            End Set
        End Property

        Property importe() As Double
            Get
                Return _importe
            End Get
            Set(ByVal value As Double)
                _importe = value
            End Set
        End Property


    End Class

    Public Shared Function TandasDisponibles() As DatosTanda()
        Dim query As New execQuery("select importe,comision,pago from tanda_tandas")
        Dim rs As DataTable = query.QueryResult

        ' The array starts empty and each row grows it by one, so no rows give no slots.
        Dim result(-1) As DatosTanda
        Dim I As Integer = 0

        For Each dr As DataRow In rs.Rows
            If I > UBound(result) Then
                ReDim Preserve result(I)
            End If
            result(I) = New DatosTanda
            result(I).pago = dr.Item("pago")
            result(I).comision = dr.Item("comision")
            result(I).importe = dr.Item("importe")
            I += 1
        Next

        Return result
    End Function

End Class
