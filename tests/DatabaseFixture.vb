Imports System.Data.SqlClient
Imports SqlServerStandIn

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class

''' <summary>One SQL Server stand-in, in-process on port 1433, where the library's default connection string finds it.</summary>
Public Class DatabaseFixture
    Implements IDisposable

    ''' <summary>The library's own My.Settings default (Data Source=localhost;Initial Catalog=WIC;...).</summary>
    Public Shared ReadOnly ConnectionString As String = GetLibraryConnectionString()
    Private Shared ReadOnly Schema As String = Path.Combine(AppContext.BaseDirectory, "WIC.sql")
    Private ReadOnly server As New Server(1433)

    Public Sub New()
        server.Load(Schema)
        server.Start()
    End Sub

    ''' <summary>A fresh database: src/Database/WIC.sql, then each of tests/Data/&lt;file&gt;.</summary>
    Public Sub Reset(ParamArray dataFiles() As String)
        server.Load({Schema}.Concat(dataFiles.Select(Function(f) Path.Combine(AppContext.BaseDirectory, "Data", f))).ToArray())
    End Sub

    ''' <summary>Reads rows back through SqlClient.</summary>
    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Private Shared Function GetLibraryConnectionString() As String
        Dim settings = GetType(TALMEBEX.Services.VendorManagement.Datasets.VendorManagementUtility).Assembly.GetType("TALMEBEX.Services.VendorManagement.Datasets.My.MySettings")
        Dim instance = settings.GetProperty("Default").GetValue(Nothing)
        Return CStr(settings.GetProperty("WICConnectionString").GetValue(instance))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub
End Class
