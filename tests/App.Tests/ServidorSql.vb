''' <summary>
''' Starts the SQL Server stand-in of stubs/sqlserver on this machine (port 1433, which the library's
''' default connection string names) with a fresh colavirtual database, and stops it after the tests.
''' </summary>
Public Class ServidorSql
    Implements IDisposable

    Private ReadOnly servidor As Process

    Public Sub New()
        Dim raiz As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(raiz, "configurador.sln"))
            raiz = IO.Path.GetDirectoryName(raiz.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Dim inicio As New ProcessStartInfo("dotnet", """" & IO.Path.Combine(raiz, "stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll") & """ """ & IO.Path.Combine(raiz, "src/colavirtual.sql") & """")
        inicio.UseShellExecute = False
        inicio.RedirectStandardOutput = True
        servidor = Process.Start(inicio)
        Dim linha As String = servidor.StandardOutput.ReadLine()
        Do Until linha Is Nothing OrElse linha.Contains("listening")
            linha = servidor.StandardOutput.ReadLine()
        Loop
        If linha Is Nothing Then
            Throw New InvalidOperationException("The SQL Server stand-in did not start: " & linha)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servidor.Kill()
        servidor.WaitForExit()
    End Sub
End Class

<CollectionDefinition("colavirtual")>
Public Class ColecaoColavirtual
    Implements ICollectionFixture(Of ServidorSql)
End Class
