Imports System.Data.SqlClient

Public Class VendorManagementUtility
    Implements IDisposable


#Region " Declarations "

    Private disposedValue As Boolean = False        ' To detect redundant calls
#End Region
#Region " Data Members "

    ''' <summary>Return Connection string to the source database</summary>
    Private Function GetSqlConnectionString() As String

        Return My.Settings.WICConnectionString
    End Function
#End Region



    ''' <summary>Update Compliance Buy =1 by the provided list of FI</summary>
    Public Sub UpdateFIForComplianceBuy(ByVal fiNumbers As List(Of String))

        Try

            Using cn As SqlConnection = New SqlConnection(GetSqlConnectionString())
                Dim cmd As SqlCommand

                cmd = cn.CreateCommand
                cmd.CommandType = CommandType.Text
                cn.Open()
                Const maxParamsPerBatch As Integer = 2000
                Dim sqlCommandString As String = String.Empty
                Dim index As Integer = 0
                For Each fi As String In fiNumbers
                    Dim paramName As String = "@fi" & index
                    ' Each number gets its own parameter and its own UPDATE, so each batch marks
                    ' its part of the list. A list of three gives @fi0 to @fi2 and three statements.
                    sqlCommandString = sqlCommandString & "Update dbo.FI set complianceBuyIn = 1 where fi_nr = " & paramName & ";" & vbNewLine
                    ' A null number is sent as an empty string rather than as DBNull.
                    cmd.Parameters.AddWithValue(paramName, If(fi, String.Empty))
                    index += 1
                    If index = maxParamsPerBatch Then
                        cmd.CommandText = sqlCommandString
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                        sqlCommandString = String.Empty
                        index = 0
                    End If
                Next

                ' An empty list runs nothing. SQL Server accepts at most 2100 parameters
                ' per request, so longer lists are sent in several batches.
                If index > 0 Then
                    cmd.CommandText = sqlCommandString
                    cmd.ExecuteNonQuery()
                End If

                cmd.Dispose()
            End Using

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#Region " IDisposable Support "
    ' This code added by Visual Basic to correctly implement the disposable pattern.

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
