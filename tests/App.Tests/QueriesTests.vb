''' <summary>QueriesTableAdapter against the SQL Server stand-in.</summary>
<Collection("colavirtual")>
Public Class QueriesTests

    <Fact>
    Public Sub ReiniciarContadoresApagaOsTicketsDeHoje()
        Dim tickets As New ticketsTableAdapter()
        ' The three tickets differ only in servicio and emitido (today, yesterday, none). servicio
        ' works as a label to find each ticket afterwards.
        tickets.Insert(1, 1, "H001", "hoy", False, False, Date.Now, Nothing, Nothing, False, Nothing, False, "b", "o", "t", "p", "c", 1, "d")
        tickets.Insert(1, 1, "A001", "ayer", False, False, Date.Now.AddDays(-1), Nothing, Nothing, False, Nothing, False, "b", "o", "t", "p", "c", 1, "d")
        tickets.Insert(1, 1, "S001", "sin fecha", False, False, Nothing, Nothing, Nothing, False, Nothing, False, "b", "o", "t", "p", "c", 1, "d")
        Dim atendidos As New temp_tickets_atendidosTableAdapter()
        atendidos.Insert(1, "hoy", Date.Now, "H001", "Caja 1", False, 1)

        ' The count includes today's ticket and the attended row. Rows dated today left by other
        ' tests in the shared database add to it, hence at least 2 rather than exactly 2.
        Assert.True(New ds_configTableAdapters.QueriesTableAdapter().reiniciarContadores() >= 2)

        ' Select() with no filter returns every row, and the LINQ Select then keeps only each
        ' row's servicio.
        Dim servicios = tickets.GetData().Select().Select(Function(f) f("servicio")).ToList()
        Assert.DoesNotContain("hoy", servicios)
        Assert.Contains("ayer", servicios)
        Assert.Contains("sin fecha", servicios)
        Assert.Equal(0, atendidos.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub TraerValorConfigSoDoOperadorHabilitado()
        Dim configuracion As New configuracionTableAdapter()
        configuracion.Insert("e", "s", "sonido", "campana", "texto", True, "PANTALLA")
        configuracion.Insert("e", "s", "apagado", "si", "texto", False, "PANTALLA")
        Dim consultas As New ds_configTableAdapters.QueriesTableAdapter()
        Assert.Equal("campana", consultas.TraerValorConfig("OPERADOR", "sonido"))
        Assert.Null(consultas.TraerValorConfig("OPERADOR", "apagado"))
        Assert.Null(consultas.TraerValorConfig("PANTALLA", "sonido"))
        ' A null module throws ArgumentNullException instead of returning Nothing.
        Assert.Throws(Of ArgumentNullException)(Function() consultas.TraerValorConfig(Nothing, "sonido"))
    End Sub

    <Fact>
    Public Sub UpdateValorConfigMudaSoALinhaPedida()
        Dim configuracion As New configuracionTableAdapter()
        configuracion.Insert("e", "s", "idioma", "es", "texto", True, "OPERADOR")
        ' Both rows share campo "idioma" and differ only in modulo, so a change to both would show
        ' that the module was ignored.
        configuracion.Insert("e", "s", "idioma", "es", "texto", True, "PANTALLA")
        ' The result 1 shows that only the OPERADOR row matched the module and campo.
        Assert.Equal(1, New ds_configTableAdapters.QueriesTableAdapter().UpdateValorConfig("pt", "OPERADOR", "idioma"))
        ' ToDictionary throws on a repeated modulo, so this also relies on the database holding no
        ' other idioma rows.
        Dim valores = configuracion.GetData().Select("campo = 'idioma'").ToDictionary(Function(f) CStr(f("modulo")), Function(f) CStr(f("valor")))
        Assert.Equal("pt", valores("OPERADOR"))
        Assert.Equal("es", valores("PANTALLA"))
    End Sub
End Class
