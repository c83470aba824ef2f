' The library's example: adds a message and a desk through the TableAdapters, lists them, sets a
' configuration value and reads it back, then resets the counters.

Module Program

    ''' <summary>
    ''' Main runs three independent steps in order, messages, desks, then configuration, and ends
    ''' with reiniciarContadores, which the tests show deletes the tickets issued today and empties
    ''' temp_tickets_atendidos.
    ''' </summary>
    Sub Main()
        Dim mensajes As New mensajesTableAdapter()
        Dim tabla As New colavirtualDataSet.mensajesDataTable()
        ' Nothing for id lets the AutoIncrement column give the row the temporary id -1 until
        ' Update saves it.
        tabla.Rows.Add(Nothing, "bienvenida", "Bienvenido a la cola virtual", "verde", True, 1)
        ' Update sends the Added row as an INSERT, and the tests show the row's id then holds the
        ' positive id the database assigned.
        mensajes.Update(tabla)
        For Each fila As System.Data.DataRow In mensajes.GetData().Rows
            Console.WriteLine("mensaje {0}: {1} - {2}", fila("id"), fila("nombre"), fila("texto"))
        Next

        Dim puestos As New puestosTableAdapter()
        ' Arguments follow the puestos columns after id: nombre, fecha, idpersona (here Nothing),
        ' habilitada, libre, servicio, atender_prioridad.
        puestos.Insert("Caja 1", Date.Now, Nothing, True, True, "cajas", False)
        For Each fila As System.Data.DataRow In puestos.GetData().Rows
            Console.WriteLine("puesto {0}: {1} ({2})", fila("id"), fila("nombre"), fila("servicio"))
        Next

        Dim configuracion As New configuracionTableAdapter()
        configuracion.Insert("empresa", "central", "titulo", "inicial", "texto", True, "OPERADOR")
        Dim consultas As New ds_configTableAdapters.QueriesTableAdapter()
        ' UpdateValorConfig takes the value first, then the module and campo that the row inserted
        ' above carries, and returns the number of rows it changed.
        Console.WriteLine("UpdateValorConfig: {0}", consultas.UpdateValorConfig("Cola Virtual", "OPERADOR", "titulo"))
        Console.WriteLine("TraerValorConfig: {0}", consultas.TraerValorConfig("OPERADOR", "titulo"))
        Console.WriteLine("reiniciarContadores: {0}", consultas.reiniciarContadores())
    End Sub

End Module
