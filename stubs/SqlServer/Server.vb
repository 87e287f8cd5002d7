' A stand-in for Microsoft SQL Server, for running and testing this library (not SQL Server itself):
' the database is an in-memory SQLite database; each TCP connection gets its own thread, and one lock
' guards the database.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Public Class Server
    Private ReadOnly port As Integer
    Private ReadOnly gate As New Object()
    Private ReadOnly clients As New List(Of TcpClient)
    Private listener As TcpListener
    Private db As SqliteConnection

    Public Sub New(port As Integer)
        Me.port = port
    End Sub

    ''' <summary>Replaces the database with a fresh empty one and runs each file in order.</summary>
    Public Sub Load(ParamArray sqlFiles() As String)
        SyncLock gate
            If db IsNot Nothing Then db.Dispose()
            db = New SqliteConnection("Data Source=:memory:")
            db.Open()
            ' SQL Server's default collation: case-insensitive, trailing spaces ignored.
            db.CreateCollation("SQLSERVER", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
            Using cmd = db.CreateCommand()
                cmd.CommandText = "PRAGMA foreign_keys = ON"
                cmd.ExecuteNonQuery()
            End Using
            For Each file In sqlFiles
                For Each result In Execute(IO.File.ReadAllText(file), Nothing)
                    If result.ErrorMessage IsNot Nothing Then
                        Throw New InvalidOperationException($"{file}: {result.ErrorMessage}{vbLf}{result.Sql}")
                    End If
                Next
            Next
        End SyncLock
    End Sub

    ''' <summary>Listens on 127.0.0.1:port.</summary>
    Public Sub Start()
        ' Only loopback connections are taken here, whereas SQL Server can also accept connections
        ' from other machines.
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim accept As New Thread(AddressOf AcceptLoop) With {.IsBackground = True, .Name = "stand-in accept"}
        accept.Start()
    End Sub

    Public Sub [Stop]()
        If listener IsNot Nothing Then listener.Stop()
        SyncLock clients
            For Each client In clients
                client.Close()
            Next
            clients.Clear()
        End SyncLock
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client = listener.AcceptTcpClient()
                client.NoDelay = True
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True, .Name = "stand-in connection"}
                worker.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Call New TdsSession(Me, client.GetStream()).Run()
        Catch ex As IO.IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Finally
            client.Close()
            SyncLock clients
                clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    ''' <summary>Runs each statement of a T-SQL text; stops after the first one that fails.</summary>
    Friend Function Execute(sql As String, parameters As IDictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        ' One lock runs every statement from every connection one after another. SQL Server runs
        ' sessions at the same time, with row and page locking.
        SyncLock gate
            For Each statement In SqlText.Parse(sql)
                Dim result As New StatementResult With {.Sql = statement.Text, .Verb = statement.Verb}
                results.Add(result)
                ' Because SET is skipped, SET NOCOUNT ON still leaves row counts in the DONE
                ' tokens, unlike SQL Server, which then clears them.
                If statement.Verb = "SET" Then Continue For ' session options (SET NOCOUNT ...) change nothing here
                Try
                    Using cmd = db.CreateCommand()
                        cmd.CommandText = statement.Text
                        For Each name In statement.Parameters
                            Dim value As Object = Nothing
                            If parameters IsNot Nothing AndAlso parameters.TryGetValue(name, value) Then
                                cmd.Parameters.AddWithValue(name, TdsTypes.ToStorage(value))
                            End If
                        Next
                        Using reader = cmd.ExecuteReader()
                            If reader.FieldCount > 0 Then ReadRows(reader, result)
                            result.RecordsAffected = reader.RecordsAffected
                        End Using
                    End Using
                Catch ex As Exception
                    ' The rest of the text is dropped after the first failure. SQL Server goes on
                    ' with a batch after many statement-level errors, such as a key violation.
                    result.ErrorMessage = ex.Message
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    Private Shared Sub ReadRows(reader As SqliteDataReader, result As StatementResult)
        Dim count = reader.FieldCount
        Dim declared(count - 1) As String
        For i = 0 To count - 1
            declared(i) = reader.GetDataTypeName(i)
        Next
        result.Rows = New List(Of Object())
        Do While reader.Read()
            Dim row(count - 1) As Object
            reader.GetValues(row)
            result.Rows.Add(row)
        Loop
        result.Columns = New List(Of Column)
        For i = 0 To count - 1
            Dim ordinal = i
            Dim column = If(TdsTypes.FromDeclared(declared(i)), TdsTypes.FromValues(result.Rows.Select(Function(r) r(ordinal))))
            column.Name = reader.GetName(i)
            result.Columns.Add(column)
        Next
    End Sub
End Class

''' <summary>What one statement gave: rows (for a query), a row count, or an error.</summary>
Friend Class StatementResult
    Public Sql As String
    Public Verb As String
    Public Columns As List(Of Column)
    Public Rows As List(Of Object())
    Public RecordsAffected As Integer = -1
    Public ErrorMessage As String
End Class
