<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each TableAdapter against the SQL Server stand-in: rows added through Update come back from GetData
''' with their ids, a change saved through Update reads back, and a deleted row is gone.
''' </summary>
<Collection("colavirtual")>
Public Class TableAdapterTests

    ''' <summary>
    ''' Busca scans the rows in order and compares ids with Object.Equals, so the boxed type must
    ''' match: an Integer id only equals an Integer. It returns Nothing when no row matches, and the
    ''' delete checks rely on that.
    ''' </summary>
    Private Shared Function Busca(tabla As DataTable, id As Object) As DataRow
        For Each fila As DataRow In tabla.Rows
            If fila("id").Equals(id) Then Return fila
        Next
        Return Nothing
    End Function

    ''' <summary>Adds a row with valores, changes columna to nuevo, then deletes it, all through Update.</summary>
    Private Shared Sub Ciclo(adapter As Object, tabla As DataTable, columna As String, nuevo As Object, ParamArray valores() As Object)
        ' adapter is declared Object, so its Update and GetData calls are late-bound and work with
        ' any TableAdapter. The Nothing in valores(0) gives the row a temporary negative id.
        Dim fila As DataRow = tabla.Rows.Add(valores)
        Assert.Equal(1, adapter.Update(tabla))
        Dim id As Object = fila("id")
        ' A positive id shows that Update replaced the temporary id with the one from the
        ' database. For videos it is simply the id the caller gave.
        Assert.True(CInt(id) > 0)
        Dim lida As DataRow = Busca(adapter.GetData(), id)
        ' Comparing every column's ItemArray checks that every value round-trips, such as
        ' millisecond dates and the 5000-character text.
        Assert.Equal(fila.ItemArray, lida.ItemArray)

        fila(columna) = nuevo
        Assert.Equal(1, adapter.Update(New DataRow() {fila}))
        ' nuevo is compared as Object, so its boxed type must match the column type.
        Assert.Equal(nuevo, Busca(adapter.GetData(), id)(columna))

        ' Delete only marks the row as Deleted. Update(fila) then sends the DELETE and removes the
        ' row from tabla.
        fila.Delete()
        Assert.Equal(1, adapter.Update(fila))
        Assert.Null(Busca(adapter.GetData(), id))
    End Sub

    <Fact>
    Public Sub Agenda()
        Ciclo(New agendaTableAdapter(), New colavirtualDataSet.agendaDataTable(), "NAME", "Ana Maria",
              Nothing, "U1", "B1", "Ana", "D1", "F", "Sra", "0", "secreto", "123", "1", "huella")
    End Sub

    <Fact>
    Public Sub Configuracion()
        Ciclo(New configuracionTableAdapter(), New colavirtualDataSet.configuracionDataTable(), "habilitado", False,
              Nothing, "empresa", "central", "color", "azul", "texto", True, "PANTALLA")
    End Sub

    <Fact>
    Public Sub Historico()
        Ciclo(New historicoTableAdapter(), New colavirtualDataSet.historicoDataTable(), "evento", "atendido",
              Nothing, "cajas", 1, 2, "llamado", New Date(2026, 12, 1, 10, 30, 15, 120), 3, "normal")
    End Sub

    <Fact>
    Public Sub Llamada()
        Ciclo(New llamadaTableAdapter(), New colavirtualDataSet.llamadaDataTable(), "ticket", 8,
              Nothing, 1, "Caja 1", 7, True, "cajas")
    End Sub

    <Fact>
    Public Sub MensajesPorDataSet()
        ' Update on the whole data set saves only the changed mensajes row, so it returns 1 even
        ' though the other tables are present.
        Dim adapter As New mensajesTableAdapter()
        Dim datos As New colavirtualDataSet()
        Dim fila As DataRow = datos.Tables("mensajes").Rows.Add(Nothing, "aviso", "Cerrado el domingo", "rojo", True, 2)
        Assert.Equal(1, adapter.Update(datos))
        Dim id As Object = fila("id")
        Assert.Equal("Cerrado el domingo", Busca(adapter.GetData(), id)("texto"))
        fila.Delete()
        Assert.Equal(1, adapter.Update(datos))
        Assert.Null(Busca(adapter.GetData(), id))
    End Sub

    <Fact>
    Public Sub Puestos()
        Ciclo(New puestosTableAdapter(), New colavirtualDataSet.puestosDataTable(), "fecha", New Date(2026, 12, 2, 8, 0, 0),
              Nothing, "Caja 2", New Date(2026, 12, 1, 9, 15, 0, 333), 4, True, False, "cajas", True)
    End Sub

    <Fact>
    Public Sub TempTicketsAtendidos()
        Dim adapter As New temp_tickets_atendidosTableAdapter()
        ' The table has no id, so the row is inserted directly and later found by idticket.
        Assert.Equal(1, adapter.Insert(41, "cajas", New Date(2026, 12, 1, 11, 0, 0), "A041", "Caja 1", True, 1))
        Dim filas As DataRow() = adapter.GetData().Select("idticket = 41")
        Assert.Equal(New Object() {41, "cajas", New Date(2026, 12, 1, 11, 0, 0), "A041", "Caja 1", True, 1}, filas.Single().ItemArray)
    End Sub

    <Fact>
    Public Sub Tickets()
        Ciclo(New ticketsTableAdapter(), New colavirtualDataSet.ticketsDataTable(), "finalizado", New Date(2026, 11, 30, 12, 0, 0),
              Nothing, 1, 2, "A001", "cajas", False, True, New Date(2026, 11, 30, 9, 0, 0), New Date(2026, 11, 30, 9, 5, 0), DBNull.Value,
              False, DBNull.Value, False, "boton1", "deposito", New String("t"c, 5000), "Caja 1", "C9", 1, "dato")
    End Sub

    <Fact>
    Public Sub VideosComIdDoChamador()
        ' The id 77 comes from the caller because videos has no automatic id.
        Ciclo(New videosTableAdapter(), New colavirtualDataSet.videosDataTable(), "archivo", "promo2.mp4",
              77, "promo", "promo.mp4", True, True, False, True, False, True, False, True)
    End Sub

    <Fact>
    Public Sub Botones()
        Ciclo(New ds_configTableAdapters.botonesTableAdapter(), New ds_config.botonesDataTable(), "orden", CShort(5),
              Nothing, "Cajas", "A", "Cajas", 255, "azul", DBNull.Value, True, "cajas", False, False, CShort(1), 3, CShort(1))
    End Sub

    <Fact>
    Public Sub PuestosDsConfig()
        Ciclo(New ds_configTableAdapters.puestosTableAdapter(), New ds_config.puestosDataTable(), "libre", False,
              Nothing, "Caja 3", New Date(2026, 12, 1, 9, 0, 0), 5, True, True, "cajas", False)
    End Sub

    <Fact>
    Public Sub InsertUpdateDeleteDiretos()
        Dim adapter As New llamadaTableAdapter()
        Assert.Equal(1, adapter.Insert(9, "Caja 9", 90, False, "directo"))
        Dim fila As DataRow = adapter.GetData().Select("servicio = 'directo'").Single()
        ' The direct Update takes the new values, then the id, then the original values, which
        ' must match the stored row.
        Assert.Equal(1, adapter.Update(9, "Caja 9", 91, True, "directo", fila("id"), 9, "Caja 9", 90, False, "directo"))
        Assert.Equal(91, adapter.GetData().Select("servicio = 'directo'").Single()("ticket"))
        ' The originals 90 and False are stale after the update, so no row matches, nothing is
        ' deleted and the result is 0.
        Assert.Equal(0, adapter.Delete(fila("id"), 9, "Caja 9", 90, False, "directo"))
        Assert.Equal(1, adapter.Delete(fila("id"), 9, "Caja 9", 91, True, "directo"))
        Assert.Empty(adapter.GetData().Select("servicio = 'directo'"))
    End Sub

    <Fact>
    Public Sub OriginalNuloCasaPeloIsNull()
        Dim adapter As New mensajesTableAdapter()
        Dim tabla As New colavirtualDataSet.mensajesDataTable()
        ' nombre, color, estado and orden are saved as DBNull. The later Update must still match
        ' the row even though its original values are null, which an equality test alone would not
        ' do in SQL.
        Dim fila As DataRow = tabla.Rows.Add(Nothing, Nothing, "sin nombre", Nothing, Nothing, Nothing)
        adapter.Update(tabla)
        fila("texto") = "todavia sin nombre"
        Assert.Equal(1, adapter.Update(tabla))
        Assert.Equal("todavia sin nombre", Busca(adapter.GetData(), fila("id"))("texto"))
    End Sub

    <Fact>
    Public Sub LinhaMudadaNoBancoLancaConcorrencia()
        Dim adapter As New mensajesTableAdapter()
        Dim tabla As New colavirtualDataSet.mensajesDataTable()
        Dim fila As DataRow = tabla.Rows.Add(Nothing, "original", "texto", "azul", True, 1)
        adapter.Update(tabla)
        Dim outra As colavirtualDataSet.mensajesDataTable = adapter.GetData()
        ' Changing and saving the row through a second table alters the stored color.
        Busca(outra, fila("id"))("color") = "verde"
        adapter.Update(outra)
        fila("color") = "rojo"
        ' tabla still holds "azul" as the original color, so the UPDATE matches no row and Update
        ' throws DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(tabla))
    End Sub

    <Fact>
    Public Sub ComandoQueFalhaLancaSqlException()
        Dim adapter As New videosTableAdapter()
        Assert.Equal(1, adapter.Insert(88, "a", "a.mp4", True, True, True, True, True, True, True, True))
        ' The database rejects a second row with id 88, and the failure surfaces as a
        ' SqlException.
        Assert.Throws(Of SqlClient.SqlException)(Function() adapter.Insert(88, "b", "b.mp4", True, True, True, True, True, True, True, True))
        ' The delete matches every original value of the first row and clears it away.
        Assert.Equal(1, adapter.Delete(88, "a", "a.mp4", True, True, True, True, True, True, True, True))
    End Sub
End Class
