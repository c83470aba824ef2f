Namespace Configurador

    '''<summary>
    '''The tables of the colavirtual database that the ds_configTableAdapters fill and update.
    '''</summary>
    Partial Public Class ds_config
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' This data set holds only botones and puestos. Its puestos table reuses the
        ''' colavirtualDataSet columns, so each data set has its own table named puestos.
        ''' </summary>
        Public Sub New()
            Me.DataSetName = "ds_config"
            Me.Tables.Add(New botonesDataTable())
            Me.Tables.Add(New puestosDataTable())
        End Sub

        Public Class botonesDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("botones")
                ' The shared helper gives botones the same id column 0 with the negative temporary
                ' values as the colavirtualDataSet tables.
                colavirtualDataSet.AddIdentity(Me)
                Me.Columns.Add("nombre", GetType(String))
                Me.Columns.Add("prefijo", GetType(String))
                Me.Columns.Add("texto", GetType(String))
                ' color is an Integer here, unlike the String color of mensajes, so the Botones
                ' test passes 255.
                Me.Columns.Add("color", GetType(Integer))
                Me.Columns.Add("fondo", GetType(String))
                Me.Columns.Add("idpadre", GetType(Integer))
                Me.Columns.Add("habilitado", GetType(Boolean))
                Me.Columns.Add("servicio", GetType(String))
                Me.Columns.Add("prioridad", GetType(Boolean))
                Me.Columns.Add("tarjeta", GetType(Boolean))
                ' orden and idpantalla are Short, which is why the Botones test passes CShort
                ' values: an Integer 5 boxed as Object does not equal a Short 5.
                Me.Columns.Add("orden", GetType(Short))
                Me.Columns.Add("idpuesto", GetType(Integer))
                Me.Columns.Add("idpantalla", GetType(Short))
            End Sub
        End Class

        '''<summary>
        '''The same table as colavirtualDataSet's puestos.
        '''</summary>
        Public Class puestosDataTable
            Inherits colavirtualDataSet.puestosDataTable
        End Class
    End Class

End Namespace
