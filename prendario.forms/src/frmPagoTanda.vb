''' <summary>
''' Collects installment payments on a ten-installment contract that is looked up by id. Button1
''' asks for the id, and busca loads the contract row into the shared field r. It then fills ten
''' panels with due dates and statuses and enables only the next unpaid panel. On load, each panel's
''' b button is wired to Botoncito, which reads r, so a search must succeed before any payment.
''' Botoncito prices the installment with late fees, takes the payment, updates the contract, saves
''' a ticket and reloads through busca.
''' </summary>
Public Class frmPagoTanda


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim contrato As Integer

        ' Val returns 0 for non-numeric input, so a bad entry searches for id 0.
        contrato = Val(InputBox("Ingresa Contrato"))

        busca(contrato)
    End Sub

    ''' <summary>
    ''' Holds the last contract found; a failed search exits before reassigning it, so the previous
    ''' row stays.
    ''' </summary>
    Dim r As DataRow

    Private Sub busca(contrato As Integer)
        Dim q As String
        q = String.Format("select * from tanda_contratos where id = {0}", contrato)
        Dim d As New prendario.data.execQuery(q)

        If d.QueryResult.Rows.Count <= 0 Then
            MsgBox("NO existe")
            Exit Sub
        End If
        Panel2.Visible = True
        r = d.QueryResult.Rows.Item(0)

        Dim c As New prendario.data.clientes(r("curp"))


        txtNombre.Text = c.nombre
        txtNumero.Text = r("numero")
        Entrega.Text = CDate(r("entrega")).ToString("dd-MMM-yyyy") & " 00:00:01"
        ' Delivery is allowed only once its date has been reached.
        If CDate(r("entrega")) <= Now Then
            BtnEntrega.Enabled = True
        Else
            BtnEntrega.Enabled = False
        End If


        Dim i As Integer = 1
        Dim f As Date
        While i <= 10

            ' Panels p1 to p10 each hold a date label v and a status label s with the same suffix.
            Dim v As Label = Panel2.Controls.Item("p" & i).Controls.Item("v" & i)
            f = CDate(r("f" & i).ToString)
            v.Text = f.ToString("dd-MMM-yyyy").ToUpper
            Dim stat As Label = Panel2.Controls.Item("p" & i).Controls.Item("s" & i)

            ' The pagado column counts paid installments: with pagado 3, installments 1 to 3 show
            ' PAGADO.
            If r("pagado") >= i Then
                stat.Text = "PAGADO"
            Else
                stat.Text = "PENDIENTE"
            End If

            If f < Now And stat.Text = "PENDIENTE" Then
                stat.Text = "VENCIDO"
            End If


            ' Only installment pagado + 1 is payable; with pagado 3 only panel 4 is enabled, and
            ' with 10 none are.
            If (i <> r("pagado") + 1) Then
                Panel2.Controls.Item("p" & i).Enabled = False
            Else
                Panel2.Controls.Item("p" & i).Enabled = True
            End If

            i = i + 1
        End While
    End Sub

    Private Sub Botoncito(sender As Windows.Forms.Button, e As System.EventArgs)


        Dim num As Integer
        ' Each button's Tag holds its installment number.
        num = CInt(sender.Tag)

        Dim atrasados As Integer

        atrasados = CInt(r("atrasados"))

        Dim id As Integer = CInt(r("id"))

        Dim pago As Double = CDbl(r("pago"))
        Dim interes As Double = CDbl(r("interes"))
        ' Interest is dropped when the numero column is 10.
        If r("numero") = 10 Then
            interes = 0
        End If
        Dim moratoria As Double = CDbl(r("moratorio"))
        Dim diasRetraso As Double = 0



        Dim f As Date = CDate(r("f" & num))

        If f < Now Then
            atrasados = atrasados + 1
            diasRetraso = DateDiff(DateInterval.Day, f, Now)
        End If

        If diasRetraso <= 0 Then
            diasRetraso = 0
        End If

        ' With pago 100, interes 10, moratorio 0.05 and 6 days late, this gives 5.5, then 5.5 / 30
        ' * 6 = 1.1, for a total of 111.1.
        moratoria = ((pago + interes) * moratoria)
        moratoria = (moratoria / 30) * diasRetraso


        Dim total As Double = (pago + interes + moratoria)

        Dim vp As New VentanaDePago(total)

        Dim aceptado As Boolean = vp.show()

        Dim pagado As Double
        Dim cambio As Double

        pagado = vp.pago
        cambio = vp.Cambio

        ' A closed window or a short count records nothing.
        If Not aceptado Or cambio < 0 Then Exit Sub

        PlainMessage.show("Entrega " & cambio.ToString("c2") & " De Cambio", PlainMessage.PlainMessageType.Asterisk, Nothing)

        Dim q As String
        ' The paid count is set to the button's installment number rather than incremented.
        q = String.Format("update tanda_contratos set estatus = 'AC', pagado = {0}, atrasados = {1} where id = {2}", num, atrasados, id)

        Dim de As New prendario.data.execQuery(q)

        Dim ticket(1) As prendario.data.tickets.TandaTicket.TicketData

        'Pago de Tanda
        ticket(0) = New prendario.data.tickets.TandaTicket.TicketData
        ticket(0).Descripcion = "Pago " & num & " de 10 TandaLana"
        ticket(0).Importe = (interes + pago)

        ticket(1) = New prendario.data.tickets.TandaTicket.TicketData
        ticket(1).Descripcion = "Interes Moratorio"
        ticket(1).Importe = moratoria

        Dim t As New prendario.data.tickets.TandaTicket(ticket, total, pagado, cambio, 0, "")
        t.save()

        PlainMessage.show("Gracias Por Su Pago", PlainMessage.PlainMessageType.Asterisk, Nothing)

        ' Reloading moves the enabled panel to the next installment.
        busca(id)

    End Sub

    Private Sub frmPagoTanda_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Dim i As Integer = 1
        While i <= 10
            ' All ten buttons share one handler and tell each other apart by their Tag.
            AddHandler Panel2.Controls.Item("p" & i).Controls.Item("b" & i).Click, AddressOf Botoncito
            i = i + 1
        End While

    End Sub
End Class
