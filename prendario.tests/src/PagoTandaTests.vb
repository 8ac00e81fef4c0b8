Imports System.Reflection
Imports prendario.forms

''' <summary>
''' Drives frmPagoTanda the way a cashier would, through Ejecuta: the test body clicks buttons while
''' queued answers reply, in opening order, to each modal window it raises, such as the contract
''' prompt, the payment count window and the change and thank-you messages. Each test first inserts
''' its own contract with Contrato, and after Ejecuta returns checks what reached tanda_contratos
''' and tanda_tickets.
''' </summary>
Public Class PagoTandaTests

    Private Shared Function Pantalla() As frmPagoTanda
        Dim frm As New frmPagoTanda
        ' Shown modelessly so its controls can be clicked; the modal windows it opens are answered
        ' by Ejecuta's timer.
        frm.Show()
        Return frm
    End Function

    Private Shared Sub PagaLaPrimera()
        Dim frm = Pantalla()
        Pulsa(frm, "BUSCAR")
        ' Pulsa searches only inside panel p1, so this PAGAR belongs to installment 1.
        Pulsa(Elemento(frm, "p1"), "PAGAR")
    End Sub

    Private Shared Function Cuenta(ByVal f As Form, ByVal nombre As String) As btnDenominacion
        Return DirectCast(Elemento(f, nombre), btnDenominacion)
    End Function

    Private Shared Function Cambio(ByVal importe As Double) As Action(Of Form)
        ' Uses the current culture's currency format, so Cambio(24) expects "Entrega " &
        ' 24.ToString("c2") & " De Cambio".
        Return Lee("Entrega " & importe.ToString("c2") & " De Cambio")
    End Function

    Private Shared Function Tickets(ByVal desde As String, ByVal otro As String) As DataTable
        ' desde is a timestamp taken before paying, so the text comparison keeps references
        ' sorting at or after it; otro is compared as a whole text array such as
        ' "{pago=150,cambio=24}".
        Return Sql("select referencia, concepto, importe, estatus from tanda_tickets where referencia >= @p0 and otro = @p1::text[] order by concepto", desde, otro)
    End Function

    <Fact>
    Sub ArrancarAbrePagoTandaConLosDiezPagarConectados()
        Ejecuta(Sub()
                    Dim principal As Form = Nothing
                    Dim fallo As Exception = Nothing
                    ' EntryPoint.Invoke blocks in the application's message loop, so the checks
                    ' run from a timer inside that loop.
                    Dim reloj As New Timer With {.Interval = 50}
                    AddHandler reloj.Tick,
                        Sub()
                            If Application.OpenForms.Count = 0 Then Exit Sub
                            ' Stopped at once so the checks run a single time.
                            reloj.Stop()
                            principal = Application.OpenForms(0)
                            Try
                                For i As Integer = 1 To 10
                                    ' With no contract loaded, a wired PAGAR runs Botoncito and stops at the missing row.
                                    Dim clic = GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                                    Dim pagar = Elemento(principal, "b" & i)
                                    ' Reflection wraps the handler's exception in
                                    ' TargetInvocationException.
                                    Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() clic.Invoke(pagar, New Object() {EventArgs.Empty}))
                                    Assert.Contains("Botoncito", ex.InnerException.StackTrace)
                                Next
                            Catch ex As Exception
                                ' An assertion thrown here would surface inside the message loop,
                                ' so it is kept and rethrown after the loop ends.
                                fallo = ex
                            End Try
                            ' Closing the main form ends the loop and lets Invoke return.
                            principal.Close()
                        End Sub
                    reloj.Start()
                    GetType(frmPagoTanda).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                    reloj.Dispose()
                    If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
                    Assert.IsType(Of frmPagoTanda)(principal)
                End Sub)
    End Sub

    <Fact>
    Sub BuscarMuestraElContratoYSusPagos()
        Dim hoy As Date = Today
        ' Due dates fall on hoy + 14*i - 35: installment 1 is paid, 2 fell due a week ago, 3
        ' onward are still ahead.
        Dim entregable = Contrato(3, hoy.AddDays(-1), hoy.AddDays(-21), 1)
        Dim porEntregar = Contrato(3, hoy.AddDays(30), hoy.AddDays(-21), 1)
        Ejecuta(Sub()
                    Dim frm = Pantalla()
                    Pulsa(frm, "BUSCAR")
                    Assert.Equal("CLIENTE DE PRUEBA", Elemento(frm, "txtNombre").Text)
                    Assert.Equal("3", Elemento(frm, "txtNumero").Text)
                    Assert.Equal(hoy.AddDays(-1).ToString("dd-MMM-yyyy") & " 00:00:01", Elemento(frm, "Entrega").Text)
                    ' Delivery was yesterday, so it can be handed over.
                    Assert.True(Elemento(frm, "BtnEntrega").Enabled)
                    For i As Integer = 1 To 10
                        Assert.Equal(hoy.AddDays(14 * i - 35).ToString("dd-MMM-yyyy").ToUpper, Elemento(frm, "v" & i).Text)
                        Assert.Equal(If(i = 1, "PAGADO", If(i = 2, "VENCIDO", "PENDIENTE")), Elemento(frm, "s" & i).Text)
                        ' Only the first unpaid installment can be paid.
                        Assert.Equal(i = 2, Elemento(frm, "p" & i).Enabled)
                    Next
                    Pulsa(frm, "BUSCAR")
                    ' The second search loads porEntregar, whose delivery is 30 days away.
                    Assert.False(Elemento(frm, "BtnEntrega").Enabled)
                End Sub, Escribe(entregable), Escribe(porEntregar))
    End Sub

    <Fact>
    Sub BuscarUnContratoQueNoExisteAvisa()
        ' One past the largest id cannot exist; coalesce gives 1 on an empty table.
        Dim desconocido = Sql("select coalesce(max(id), 0) + 1 as id from tanda_contratos").Rows(0)("id")
        Ejecuta(Sub()
                    Dim frm = Pantalla()
                    Pulsa(frm, "BUSCAR")
                    ' The second search is answered with an empty string and must warn the same
                    ' way.
                    Pulsa(frm, "BUSCAR")
                    Assert.False(Elemento(frm, "Panel2").Visible)
                End Sub, Escribe(desconocido), Lee("NO existe"), Escribe(""), Lee("NO existe"))
    End Sub

    ''' <summary>
    ''' Installment 2 is 15 days late: 120 + 120 * 0.10 / 30 * 15 = 126. The cashier counts short
    ''' first, then enough, and a count that is empty or has trailing letters reads its leading digits.
    ''' </summary>
    <Fact>
    Sub PagarUnaCuotaAtrasadaCobraMoratoriosYGuardaElPago()
        ' Installment 2 fell due 15 days ago (-29 + 14).
        Dim id = Contrato(3, Today.AddDays(60), Today.AddDays(-29), 1)
        Dim desde = Now.ToString("yyMMddHHmmss")
        Ejecuta(Sub()
                    Dim frm = Pantalla()
                    Pulsa(frm, "BUSCAR")
                    Pulsa(Elemento(frm, "p2"), "PAGAR")
                    Assert.Equal("PAGADO", Elemento(frm, "s2").Text)
                    Assert.False(Elemento(frm, "p2").Enabled)
                    Assert.True(Elemento(frm, "p3").Enabled)
                End Sub,
                Escribe(id),
                Sub(f)
                    Assert.Equal("126", Cuenta(f, "txtPagar").Value)
                    ' One unit in txt4 counts 100, leaving 100 - 126 = -26.
                    Cuenta(f, "txt4").Value = "1"
                    Assert.Equal("100", Cuenta(f, "txtPago").Value)
                    Assert.Equal("-26", Cuenta(f, "txtCambio").Value)
                    Cuenta(f, "txt5").Value = "1x"
                    Cuenta(f, "txt1").Value = ""
                    ' "1x" counts one 50 in txt5 and the empty txt1 counts nothing: 100 + 50 =
                    ' 150.
                    Assert.Equal("150", Cuenta(f, "txtPago").Value)
                    Assert.Equal("24", Cuenta(f, "txtCambio").Value)
                    Pulsa(f, "ACEPTAR")
                End Sub,
                Cambio(24), Lee("Gracias Por Su Pago"))

        Dim c = Sql("select pagado, atrasados, estatus from tanda_contratos where id = @p0", id).Rows(0)
        ' pagado moves from 1 to 2 and atrasados from 0 to 1 because this payment was late.
        Assert.Equal({2, 1}, {c("pagado"), c("atrasados")})
        Assert.Equal("AC", c("estatus"))
        Dim t = Tickets(desde, "{pago=150,cambio=24}")
        Assert.Equal(2, t.Rows.Count)
        ' Installment and late interest share one reference.
        Assert.Equal(t.Rows(0)("referencia"), t.Rows(1)("referencia"))
        Assert.Equal({"Interes Moratorio", "Pago 2 de 10 TandaLana"}, t.AsEnumerable.Select(Function(r) r("concepto")))
        Assert.Equal({6D, 120D}, t.AsEnumerable.Select(Function(r) r.Field(Of Decimal)("importe")))
        Assert.All(t.AsEnumerable, Sub(r) Assert.Equal(1, r("estatus")))
    End Sub

    <Fact>
    Sub PagarAntesDelVencimientoNoCobraMoratoriosNiSumaAtrasados()
        ' The first installment falls due in 7 days, so it is not yet late.
        Dim id = Contrato(3, Today.AddDays(60), Today.AddDays(7), 0, atrasados:=2)
        Dim desde = Now.ToString("yyMMddHHmmss")
        Ejecuta(AddressOf PagaLaPrimera,
                Escribe(id),
                Sub(f)
                    Assert.Equal("120", Cuenta(f, "txtPagar").Value)
                    Cuenta(f, "txt4").Value = "1"
                    ' txt6 counts 20, so 100 + 20 matches the 120 exactly.
                    Cuenta(f, "txt6").Value = "1"
                    Pulsa(f, "ACEPTAR")
                End Sub,
                Cambio(0), Lee("Gracias Por Su Pago"))

        ' An on-time payment leaves atrasados at its earlier 2.
        Assert.Equal(2, Sql("select atrasados from tanda_contratos where id = @p0", id).Rows(0)(0))
        Dim t = Tickets(desde, "{pago=120,cambio=0}")
        ' The late-interest line is still saved, with 0.
        Assert.Equal({0D, 120D}, t.AsEnumerable.Select(Function(r) r.Field(Of Decimal)("importe")))
    End Sub

    ''' <summary>Closing the count window, or accepting a short count, records nothing.</summary>
    <Fact>
    Sub UnPagoCanceladoOIncompletoNoSeGuarda()
        Dim id = Contrato(3, Today.AddDays(60), Today.AddDays(7), 0)
        Ejecuta(Sub()
                    Dim frm = Pantalla()
                    Pulsa(frm, "BUSCAR")
                    Pulsa(Elemento(frm, "p1"), "PAGAR")
                    ' Each PAGAR opens its own count window, answered by the two handlers below in
                    ' turn.
                    Pulsa(Elemento(frm, "p1"), "PAGAR")
                End Sub,
                Escribe(id),
                Sub(f)
                    Cuenta(f, "txt4").Value = "2"
                    ' Closing the window cancels the 200 counted.
                    f.Close()
                End Sub,
                Sub(f)
                    Cuenta(f, "txt4").Value = "1"
                    ' 100 is short of 120, so ACEPTAR shows no change message; any window not
                    ' queued here would fail the test.
                    Pulsa(f, "ACEPTAR")
                End Sub)

        Assert.Equal(0, Sql("select pagado from tanda_contratos where id = @p0", id).Rows(0)(0))
    End Sub

    ''' <summary>Numero 10 drops the interest from the installment and from the late interest.</summary>
    <Fact>
    Sub UnContratoNumeroDiezNoPagaInteres()
        ' Installment 1 fell due 10 days ago; pago and interes are 200 and 30, moratorio 0.3.
        Dim id = Contrato(10, Today.AddDays(60), Today.AddDays(-10), 0, pago:=200, interes:=30, moratorio:=0.3D)
        Ejecuta(AddressOf PagaLaPrimera,
                Escribe(id),
                Sub(f)
                    ' Interest dropped: 200 plus 200 * 0.3 / 30 * 10 = 20 late interest, 220 in
                    ' all.
                    Assert.Equal("220", Cuenta(f, "txtPagar").Value)
                    Cuenta(f, "txt3").Value = "1"
                    ' txt3 counts 200 and txt6 20.
                    Cuenta(f, "txt6").Value = "1"
                    Pulsa(f, "ACEPTAR")
                End Sub,
                Cambio(0), Lee("Gracias Por Su Pago"))
    End Sub

    <Fact>
    Sub ElCorteDeCajaOcultaLoQueSeCobraYElCambio()
        Ejecuta(Sub()
                    Using frm As New frmVentanaDePago(frmVentanaDePago.tipoPago.corte)
                        frm.Show()
                        ' Three units in txt2 count 1500.
                        Cuenta(frm, "txt2").Value = "3"
                        Assert.False(Elemento(frm, "txtPagar").Visible)
                        Assert.False(Elemento(frm, "txtCambio").Visible)
                        Assert.True(Elemento(frm, "txtPago").Visible)
                        Assert.Equal(1500.0, frm.pago)
                        ' In corte mode pago and cambio both report the 1500 counted.
                        Assert.Equal(1500.0, frm.cambio)
                    End Using
                End Sub)
    End Sub

End Class
