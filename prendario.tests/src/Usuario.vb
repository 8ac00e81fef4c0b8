Imports System.Threading
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the cashier: runs a test on a window thread of its own and answers each modal window
''' that opens, in order, with the next answer. Also reads and writes the test rows in dorronor.
''' </summary>
Module Usuario

    Sub Ejecuta(ByVal prueba As Action, ByVal ParamArray respuestas() As Action(Of Form))
        Dim pendientes As New Queue(Of Action(Of Form))(respuestas)
        Dim fallo As Exception = Nothing
        Dim hilo As New Thread(
            Sub()
                Dim atendidas As New List(Of Form)
                Dim reloj As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler reloj.Tick,
                    Sub()
                        Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                        If f Is Nothing OrElse atendidas.Contains(f) Then Exit Sub
                        atendidas.Add(f)
                        Try
                            If pendientes.Count = 0 Then Throw New Exception("Ventana inesperada: " & Texto(f))
                            pendientes.Dequeue()(f)
                        Catch ex As Exception
                            If fallo Is Nothing Then fallo = ex
                            f.Close()
                        End Try
                    End Sub
                reloj.Start()
                Try
                    prueba()
                Catch ex As Exception
                    If fallo Is Nothing Then fallo = ex
                Finally
                    reloj.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Close()
                    Next
                End Try
            End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        Assert.True(hilo.Join(120000), "La prueba no terminó")
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
        Assert.Empty(pendientes)
    End Sub

    Function Elemento(ByVal f As Control, ByVal nombre As String) As Control
        Return f.Controls.Find(nombre, True)(0)
    End Function

    ''' <summary>The message a window shows: a PlainMessage label, a MsgBox text or the form's own.</summary>
    Function Texto(ByVal f As Form) As String
        If TypeOf f Is prendario.forms.frmPlainMessage Then Return Elemento(f, "txtValue").Text
        ' Mono's MessageBox draws its text from this field rather than from a label.
        Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If campo IsNot Nothing Then Return campo.GetValue(f)
        Return f.Text
    End Function

    Sub Pulsa(ByVal f As Control, ByVal boton As String)
        Todos(f).OfType(Of Button)().First(Function(b) b.Text = boton AndAlso b.Visible).PerformClick()
    End Sub

    Private Function Todos(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Todos(x)))
    End Function

    ''' <summary>Types the text into the input box and presses OK.</summary>
    Function Escribe(ByVal valor As String) As Action(Of Form)
        Return Sub(f)
                   Todos(f).OfType(Of TextBox)().First().Text = valor
                   Pulsa(f, "OK")
               End Sub
    End Function

    ''' <summary>Checks the message shown and presses OK.</summary>
    Function Lee(ByVal esperado As String) As Action(Of Form)
        Return Sub(f)
                   Assert.Equal(esperado, Texto(f))
                   Pulsa(f, "OK")
               End Sub
    End Function

    Function Sql(ByVal q As String, ByVal ParamArray valores() As Object) As DataTable
        Dim result As New DataTable
        Using conn As New NpgsqlConnection(prendario.data.parametros.ConnectionString)
            Using adap As New NpgsqlDataAdapter(q, conn)
                For i As Integer = 0 To valores.Length - 1
                    adap.SelectCommand.Parameters.AddWithValue("p" & i, valores(i))
                Next
                adap.Fill(result)
            End Using
        End Using
        Return result
    End Function

    Public Const Curp As String = "PRUE800101HDFRRN01"

    ''' <summary>
    ''' A contract of the test customer with ten due dates two weeks apart from the first; returns its id.
    ''' </summary>
    Function Contrato(ByVal numero As Integer, ByVal entrega As Date, ByVal primera As Date, ByVal pagado As Integer,
                      Optional ByVal pago As Decimal = 100, Optional ByVal interes As Decimal = 20,
                      Optional ByVal moratorio As Decimal = 0.1D, Optional ByVal atrasados As Integer = 0) As Integer
        Sql("insert into clientes (curp, nombre, domicilio, telefono) values (@p0, 'CLIENTE DE PRUEBA', 'CALLE 1', '5550000000') on conflict do nothing", Curp)
        Return Sql("insert into tanda_contratos (curp, numero, entrega, f1, f2, f3, f4, f5, f6, f7, f8, f9, f10, pago, interes, moratorio, pagado, atrasados, estatus) " &
                   "select @p0, @p1, @p2, " & String.Join(", ", Enumerable.Range(0, 10).Select(Function(i) "@p3::date + " & (14 * i))) &
                   ", @p4, @p5, @p6, @p7, @p8, 'AC' returning id",
                   Curp, numero, entrega, primera, pago, interes, moratorio, pagado, atrasados).Rows(0)("id")
    End Function

End Module
