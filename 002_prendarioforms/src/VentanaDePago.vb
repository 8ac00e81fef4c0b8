''' <summary>
''' Opens frmVentanaDePago modally as a payment of the total; after ACEPTAR it holds what was
''' counted and the change.
''' </summary>
Public Class VentanaDePago
    Private _aCobrar As Double
    Private _pago As Double
    Private _Cambio As Double

    Public Sub New(ByVal total As Double)
        _aCobrar = total
    End Sub

    Public Sub show()
        Using frm As New frmVentanaDePago(frmVentanaDePago.tipoPago.pago)
            frm.aCobrar = _aCobrar
            frm.ShowDialog()
            _pago = frm.pago
            _Cambio = frm.cambio
        End Using
    End Sub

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
