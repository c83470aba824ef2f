Option Strict Off
Option Explicit On

Namespace Configurador.ds_configTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class QueriesTableAdapter
        Inherits System.ComponentModel.Component
        
        Private _commandCollection() As System.Data.IDbCommand
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.IDbCommand(2) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandText = "DELETE FROM tickets"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (emitido IS NOT NULL) AND (CONVERT(char, emitido, 103) = CO"& _ 
                "NVERT(char, GETDATE(), 103)); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"delete from temp_tickets_atendi"& _ 
                "dos; "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" "
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(Global.My.MySettings.Default.colavirtualConnectionString)
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        valor"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (@modulo ="& _ 
                " 'OPERADOR') AND (campo = @campo) AND (habilitado = 1)"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(Global.My.MySettings.Default.colavirtualConnectionString)
            Dim param As System.Data.SqlClient.SqlParameter
            param = New System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@modulo"
            param.SqlDbType = System.Data.SqlDbType.VarChar
            param.Size = 1024
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(param)
            param = New System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@campo"
            param.SqlDbType = System.Data.SqlDbType.NVarChar
            param.Size = 250
            param.SourceColumn = "campo"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandText = "update configuracion "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"set         valor = @valor"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (modulo = @m"& _ 
                "odulo) AND (campo = @campo)"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(Global.My.MySettings.Default.colavirtualConnectionString)
            param = New System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@valor"
            param.SqlDbType = System.Data.SqlDbType.NVarChar
            param.Size = 250
            param.SourceColumn = "valor"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(param)
            param = New System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@modulo"
            param.SqlDbType = System.Data.SqlDbType.NVarChar
            param.Size = 50
            param.SourceColumn = "modulo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(param)
            param = New System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@campo"
            param.SqlDbType = System.Data.SqlDbType.NVarChar
            param.Size = 250
            param.SourceColumn = "campo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Function reiniciarContadores() As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function TraerValorConfig(ByVal modulo As String, ByVal campo As String) As String
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(1),System.Data.SqlClient.SqlCommand)
            If (modulo Is Nothing) Then
                Throw New System.ArgumentNullException("modulo")
            Else
                command.Parameters(0).Value = CType(modulo,String)
            End If
            If (campo Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(campo,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,String)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateValorConfig(ByVal valor As String, ByVal modulo As String, ByVal campo As String) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(2),System.Data.SqlClient.SqlCommand)
            If (valor Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(valor,String)
            End If
            If (modulo Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(modulo,String)
            End If
            If (campo Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(campo,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
