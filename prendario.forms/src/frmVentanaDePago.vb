''' <summary>
''' Payment dialog that adds up the money entered in fourteen denomination controls (txt1 to txt14
''' in FlowLayoutPanel1) and shows the total paid and the change against the amount due. The caller
''' sets aCobrar, shows the dialog, then reads pago and cambio after OK. Every denomination change
''' reruns actualiza, which keeps the totals current.
''' </summary>
Public Class frmVentanaDePago
    Private _aCobrar As Double
    Private _Cambio As Double
    Private _pago As Double
    Private Sub txt1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.Load
        ' Handlers are attached when txt1 loads, and the first actualiza call shows the starting
        ' totals.
        For i As Integer = 1 To 14
            Dim ndenom As btnDenominacion = FlowLayoutPanel1.Controls("txt" & i)
            AddHandler ndenom.tText_Changed, AddressOf actualiza
        Next
        actualiza()

    End Sub
    Public Sub actualiza()
        Dim aux As Double = 0.0
        For i As Integer = 1 To 14
            Dim ndenom As btnDenominacion = FlowLayoutPanel1.Controls("txt" & i)
            aux += ndenom.result
        Next
        _pago = aux
        ' Change is paid minus due, so paying 500 on 350 gives 150, and underpaying gives a
        ' negative value.
        _Cambio = _pago - _aCobrar
        txtPago.Value = _pago
        txtCambio.Value = _Cambio
    End Sub
    Public Property aCobrar() As Double
        Get
            Return _aCobrar
        End Get
        Set(ByVal value As Double)
            _aCobrar = value
            ' Setting this does not recalculate cambio, which is only updated on the next
            ' denomination change.
            txtPagar.Value = value
        End Set
    End Property
    Public ReadOnly Property pago() As Double
        Get
            Return _pago
        End Get
    End Property
    Public ReadOnly Property cambio() As Double
        Get
            Return _Cambio
        End Get
    End Property
    Public Enum tipoPago
        corte
        pago
        cambio
    End Enum
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmVentanaDePago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub New(ByVal tipo As tipoPago)
        InitializeComponent()
        Select Case tipo
            ' In corte mode only the paid total is shown.
            Case tipoPago.corte
                txtTitulo.Text = "Corte AlmeTec"
                txtPagar.Visible = False
                txtCambio.Visible = False
        End Select
    End Sub
End Class
