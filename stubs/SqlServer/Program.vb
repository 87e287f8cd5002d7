' A stand-in for Microsoft SQL Server, for running and testing this library (not SQL Server itself):
' it loads .sql files into an in-memory SQLite database and serves it over TDS 7.4 on 127.0.0.1.
Imports System.Threading

Module Program
    Function Main(args() As String) As Integer
        Dim port = 1433
        Dim files As New List(Of String)
        Dim i = 0
        Do While i < args.Length
            If args(i) = "--port" AndAlso i + 1 < args.Length Then
                port = Integer.Parse(args(i + 1))
                i += 2
            Else
                files.Add(args(i))
                i += 1
            End If
        Loop
        If files.Count = 0 Then
            Console.Error.WriteLine("usage: SqlServerStandIn [--port N] schema.sql [data.sql ...]")
            Return 2
        End If

        Dim server As New Server(port)
        server.Load(files.ToArray())
        server.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port} ({String.Join(", ", files)}); Ctrl+C or end of input stops it.")

        Dim done As New ManualResetEventSlim()
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               e.Cancel = True
                                               done.Set()
                                           End Sub
        Dim stdin As New Thread(Sub()
                                    Do While Console.In.Read() <> -1
                                    Loop
                                    done.Set()
                                End Sub) With {.IsBackground = True}
        stdin.Start()
        done.Wait()
        server.Stop()
        Return 0
    End Function
End Module
