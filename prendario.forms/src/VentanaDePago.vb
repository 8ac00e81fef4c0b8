''' <summary>
''' Opens frmVentanaDePago modally as a payment of the total; show tells whether ACEPTAR closed it,
''' and then it holds what was counted and the change.
''' </summary>
Public Class VentanaDePago
    Private _aCobrar As Double
    Private _pago As Double
    Private _Cambio As Double

    Public Sub New(ByVal total As Double)
        _aCobrar = total
    End Sub

    Public Function show() As Boolean
        Using frm As New frmVentanaDePago(frmVentanaDePago.tipoPago.pago)
            frm.aCobrar = _aCobrar
            show = frm.ShowDialog() = DialogResult.OK
            _pago = frm.pago
            _Cambio = frm.cambio
        End Using
    End Function

    Public ReadOnly Property pago() As Double
        Get
            Return _pago
        End Get
    End Property

    Public ReadOnly Property Cambio() As Double
        Get
            Return _Cambio
        End Get
    End Property
End Class
