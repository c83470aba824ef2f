Namespace Configurador

    '''<summary>
    '''The tables of the colavirtual database that the colavirtualDataSetTableAdapters fill and update.
    '''</summary>
    Partial Public Class colavirtualDataSet
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' One instance of every table class is added here, so a whole colavirtualDataSet can be
        ''' passed to a TableAdapter's Update. Tables("mensajes") finds a table by the name each
        ''' class passes to MyBase.New.
        ''' </summary>
        Public Sub New()
            Me.DataSetName = "colavirtualDataSet"
            Me.Tables.Add(New agendaDataTable())
            Me.Tables.Add(New configuracionDataTable())
            Me.Tables.Add(New historicoDataTable())
            Me.Tables.Add(New llamadaDataTable())
            Me.Tables.Add(New mensajesDataTable())
            Me.Tables.Add(New puestosDataTable())
            Me.Tables.Add(New temp_tickets_atendidosDataTable())
            Me.Tables.Add(New ticketsDataTable())
            Me.Tables.Add(New videosDataTable())
        End Sub

        '''<summary>
        '''Adds the identity column id, with negative temporary values until the database gives the real one.
        '''</summary>
        Friend Shared Sub AddIdentity(ByVal table As Global.System.Data.DataTable)
            ' id is always added first, so it is column 0 and any values array given to Rows.Add
            ' starts with it; callers pass Nothing there to get an automatic value.
            Dim id As Global.System.Data.DataColumn = table.Columns.Add("id", GetType(Integer))
            id.AutoIncrement = True
            ' With seed -1 and step -1, new rows get -1, -2, -3 and so on. These never collide
            ' with the positive ids the database assigns, so the key stays unique before and after
            ' a save.
            id.AutoIncrementSeed = -1
            id.AutoIncrementStep = -1
            ' Making id the primary key forbids null or repeated ids: adding a second row with an
            ' existing id throws a ConstraintException, and Rows.Find can look a row up by id.
            table.PrimaryKey = New Global.System.Data.DataColumn() {id}
        End Sub

        ''' <summary>
        ''' After the identity come eleven columns, all of them String, including PRIVILEGE and
        ''' CARDNO. This is why the Agenda test passes "0" and "123" as text.
        ''' </summary>
        Public Class agendaDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("agenda")
                AddIdentity(Me)
                Me.Columns.Add("USERID", GetType(String))
                Me.Columns.Add("BAGNUMBER", GetType(String))
                Me.Columns.Add("NAME", GetType(String))
                Me.Columns.Add("DEFAULTDEPTID", GetType(String))
                Me.Columns.Add("GENDER", GetType(String))
                Me.Columns.Add("TITLE", GetType(String))
                Me.Columns.Add("PRIVILEGE", GetType(String))
                Me.Columns.Add("PASSWORD", GetType(String))
                Me.Columns.Add("CARDNO", GetType(String))
                Me.Columns.Add("VERIFYPASS", GetType(String))
                Me.Columns.Add("VERIFICATIONMETHOD", GetType(String))
            End Sub
        End Class

        ''' <summary>
        ''' Values are passed to Insert in the column order after id: empresa, sucursal, campo,
        ''' valor, tipodedato, habilitado, modulo. The ds_config queries find a row by modulo and
        ''' campo.
        ''' </summary>
        Public Class configuracionDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("configuracion")
                AddIdentity(Me)
                Me.Columns.Add("empresa", GetType(String))
                Me.Columns.Add("sucursal", GetType(String))
                Me.Columns.Add("campo", GetType(String))
                Me.Columns.Add("valor", GetType(String))
                Me.Columns.Add("tipodedato", GetType(String))
                Me.Columns.Add("habilitado", GetType(Boolean))
                Me.Columns.Add("modulo", GetType(String))
            End Sub
        End Class

        Public Class historicoDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("historico")
                AddIdentity(Me)
                Me.Columns.Add("servicio", GetType(String))
                Me.Columns.Add("idpuesto", GetType(Integer))
                Me.Columns.Add("idticket", GetType(Integer))
                Me.Columns.Add("evento", GetType(String))
                ' fechahora is a Date, and the Historico test checks that a value with
                ' milliseconds comes back unchanged.
                Me.Columns.Add("fechahora", GetType(Date))
                Me.Columns.Add("idcajero", GetType(Integer))
                Me.Columns.Add("tipo", GetType(String))
            End Sub
        End Class

        Public Class llamadaDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("llamada")
                AddIdentity(Me)
                Me.Columns.Add("puestoid", GetType(Integer))
                Me.Columns.Add("nombre", GetType(String))
                Me.Columns.Add("ticket", GetType(Integer))
                Me.Columns.Add("estado", GetType(Boolean))
                Me.Columns.Add("servicio", GetType(String))
            End Sub
        End Class

        Public Class mensajesDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("mensajes")
                AddIdentity(Me)
                Me.Columns.Add("nombre", GetType(String))
                Me.Columns.Add("texto", GetType(String))
                Me.Columns.Add("color", GetType(String))
                Me.Columns.Add("estado", GetType(Boolean))
                Me.Columns.Add("orden", GetType(Integer))
            End Sub
        End Class

        ''' <summary>
        ''' ds_config.puestosDataTable inherits this class, so a column added or reordered here
        ''' changes the puestos table of both data sets.
        ''' </summary>
        Public Class puestosDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("puestos")
                AddIdentity(Me)
                Me.Columns.Add("nombre", GetType(String))
                Me.Columns.Add("fecha", GetType(Date))
                Me.Columns.Add("idpersona", GetType(Integer))
                Me.Columns.Add("habilitada", GetType(Boolean))
                Me.Columns.Add("libre", GetType(Boolean))
                Me.Columns.Add("servicio", GetType(String))
                Me.Columns.Add("atender_prioridad", GetType(Boolean))
            End Sub
        End Class

        ''' <summary>
        ''' This is the only table here without an id column and without a primary key, so repeated
        ''' rows are allowed. The tests find its rows by idticket rather than by id.
        ''' </summary>
        Public Class temp_tickets_atendidosDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("temp_tickets_atendidos")
                Me.Columns.Add("idticket", GetType(Integer))
                Me.Columns.Add("servicio", GetType(String))
                Me.Columns.Add("hora", GetType(Date))
                Me.Columns.Add("nroticket", GetType(String))
                Me.Columns.Add("puesto", GetType(String))
                Me.Columns.Add("prioridad", GetType(Boolean))
                Me.Columns.Add("idpantalla", GetType(Integer))
            End Sub
        End Class

        ''' <summary>
        ''' There are nineteen columns after id, which is why each direct tickets Insert takes
        ''' nineteen values. emitido, atendido, finalizado and descartado are Date columns that also
        ''' accept DBNull.
        ''' </summary>
        Public Class ticketsDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("tickets")
                AddIdentity(Me)
                Me.Columns.Add("idpuesto", GetType(Integer))
                Me.Columns.Add("idpersona", GetType(Integer))
                Me.Columns.Add("nroticket", GetType(String))
                Me.Columns.Add("servicio", GetType(String))
                Me.Columns.Add("tarjeta", GetType(Boolean))
                Me.Columns.Add("prioridad", GetType(Boolean))
                Me.Columns.Add("emitido", GetType(Date))
                Me.Columns.Add("atendido", GetType(Date))
                Me.Columns.Add("finalizado", GetType(Date))
                Me.Columns.Add("derivado", GetType(Boolean))
                Me.Columns.Add("descartado", GetType(Date))
                Me.Columns.Add("preferencial", GetType(Boolean))
                Me.Columns.Add("boton", GetType(String))
                Me.Columns.Add("operacion", GetType(String))
                ' A String DataColumn has no length limit by default, so the 5000-character
                ' textoticket of the Tickets test fits in the table.
                Me.Columns.Add("textoticket", GetType(String))
                Me.Columns.Add("textopuesto", GetType(String))
                Me.Columns.Add("idcliente", GetType(String))
                Me.Columns.Add("idpantalla", GetType(Integer))
                Me.Columns.Add("datocliente", GetType(String))
            End Sub
        End Class

        ''' <summary>
        ''' Here id is a plain Integer without AutoIncrement, so the caller must supply it, as the
        ''' tests do with 77 and 88. A null id would break the primary key set below.
        ''' </summary>
        Public Class videosDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("videos")
                Me.Columns.Add("id", GetType(Integer))
                Me.Columns.Add("nombre", GetType(String))
                Me.Columns.Add("archivo", GetType(String))
                Me.Columns.Add("estado", GetType(Boolean))
                ' There are seven flags, one per weekday, from lunes to domingo.
                Me.Columns.Add("lunes", GetType(Boolean))
                Me.Columns.Add("martes", GetType(Boolean))
                Me.Columns.Add("miercoles", GetType(Boolean))
                Me.Columns.Add("jueves", GetType(Boolean))
                Me.Columns.Add("viernes", GetType(Boolean))
                Me.Columns.Add("sabado", GetType(Boolean))
                Me.Columns.Add("domingo", GetType(Boolean))
                ' The key is set after the columns exist. It also makes id non-nullable, so adding
                ' a row with id Nothing throws.
                Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("id")}
            End Sub
        End Class
    End Class

End Namespace
