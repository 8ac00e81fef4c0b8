Imports prendario.data

''' <summary>
''' Checks the data layer against the live database and the saved configuration: tanda catalog, cash
''' entries, reopened tickets, customer lookup and the server and password settings. Each test
''' writes its own rows through Sql, using unique markers or idempotent inserts so reruns do not
''' collide, then reads them back with plain SQL.
''' </summary>
Public Class DatosTests

    <Fact>
    Sub TandasDisponiblesDevuelveCadaTandaEnOrden()
        ' Clearing amounts above 91000 first leaves exactly the two inserted rows in that range on
        ' every run.
        Sql("delete from tanda_tandas where importe > 91000; insert into tanda_tandas (importe, comision, pago) values (91001, 11, 9101), (91002, 12, 9102)")
        Dim tandas = tanda.TandasDisponibles()
        ' One element per row of tanda_tandas, whatever else the table already holds.
        Assert.Equal(CInt(Sql("select count(*) from tanda_tandas").Rows(0)(0)), tandas.Length)
        Dim nuevas = tandas.Where(Function(t) t.importe > 91000).ToArray()
        ' Comparing sequences checks order too, so the 91001 row must come before the 91002 row.
        Assert.Equal({91001.0, 91002.0}, nuevas.Select(Function(t) t.importe))
        Assert.Equal({11.0, 12.0}, nuevas.Select(Function(t) t.comision))
        Assert.Equal({9101.0, 9102.0}, nuevas.Select(Function(t) t.pago))
    End Sub

    <Fact>
    Sub CargoYAbonoAsientanElImporteEnSuColumna()
        ' A fresh GUID in the concepto keeps these entries apart from rows left by earlier runs.
        Dim concepto = "prueba " & Guid.NewGuid().ToString()
        Dim caja As New tanda_caja
        caja.cargo(150.5, concepto, "1101", #12/1/2026#, #2:05:00 PM#)
        caja.abono(80, concepto, "1102", #12/2/2026#, #9:30:15 AM#)
        Dim rs = Sql("select cargo, abono, cuenta, fecha, hora, usuario from tanda_cajas where concepto = @p0 order by cuenta", concepto)
        ' cargo leaves abono at 0 and the hora column comes back as a TimeSpan; Take(5) leaves
        ' usuario for the next check.
        Assert.Equal({150.5D, 0D, "1101", #12/1/2026#, New TimeSpan(14, 5, 0)}, rs.Rows(0).ItemArray.Take(5))
        Assert.Equal({0D, 80D, "1102", #12/2/2026#, New TimeSpan(9, 30, 15)}, rs.Rows(1).ItemArray.Take(5))
        ' Both entries carry the OS user name in upper case.
        Assert.All(rs.AsEnumerable, Sub(r) Assert.Equal(Environment.UserName.ToUpper, r("usuario")))
    End Sub

    <Fact>
    Sub ReabrirUnTicketTomaSuPagoYCambioYLoDejaEnEstatusUno()
        Dim ref = Guid.NewGuid().ToString("N").Substring(0, 12)
        ' An existing ticket in estatus 1 whose otro array holds the counted payment and change.
        Sql("insert into tanda_tickets (concepto, importe, fecha, referencia, estatus, otro) values ('Pago 1 de 10 TandaLana', 120, current_date, @p0, 1, '{pago=500,cambio=20}')", ref)
        Dim linea As New tickets.TandaTicket.TicketData With {.Descripcion = "Interes Moratorio", .Importe = 6}
        Dim t As New tickets.TandaTicket({linea}, 6, 999, 999, 1, ref)
        Assert.Equal(ref, t.save())
        ' Postgres arrays are 1-based, so otro[1] is the pago entry and otro[2] the cambio entry.
        Dim rs = Sql("select concepto, estatus, otro[1] as pago, otro[2] as cambio from tanda_tickets where referencia = @p0 order by concepto", ref)
        Assert.Equal(2, rs.Rows.Count)
        Assert.Equal("Interes Moratorio", rs.Rows(0)("concepto"))
        ' The new line takes estatus 1 and the pago and cambio of the ticket it joined.
        Assert.All(rs.AsEnumerable, Sub(r) Assert.Equal({1, "pago=500", "cambio=20"}, r.ItemArray.Skip(1)))
    End Sub

    <Fact>
    Sub ClientesCargaUnCurpConocidoYFallaConUnoDesconocido()
        Sql("insert into clientes (curp, nombre, domicilio, telefono) values ('CONO800101HDFRRN02', 'ANA LOPEZ', 'AV JUAREZ 3', '5559876543') on conflict do nothing")
        Dim c As New clientes("CONO800101HDFRRN02")
        Assert.Equal({"ANA LOPEZ", "AV JUAREZ 3", "5559876543"}, {c.nombre, c.domicilio, c.telefono})
        Assert.ThrowsAny(Of Exception)(Function() New clientes("NADA000000XXXXXX00"))
    End Sub

    <Fact>
    Sub LocalServerCreaLaConfiguracionQueFalta()
        ' Kept so the Finally block can restore it.
        Dim servidor = GetSetting("prendario", "keys", "server")
        Try
            DeleteSetting("prendario", "keys", "server")
            Assert.Equal("server", parametros.LocalServer())
        Finally
            SaveSetting("prendario", "keys", "server", servidor)
        End Try
    End Sub

    <Fact>
    Sub ConnectionStringTomaLaClaveDeLaConfiguracion()
        Dim clave = GetSetting("prendario", "keys", "password")
        Try
            SaveSetting("prendario", "keys", "password", "otra clave")
            ' The password setting is read when ConnectionString is called, not cached earlier.
            Assert.Equal("otra clave", New Npgsql.NpgsqlConnectionStringBuilder(CStr(parametros.ConnectionString)).Password)
        Finally
            SaveSetting("prendario", "keys", "password", clave)
        End Try
    End Sub

End Class
