' A stand-in for Microsoft SQL Server, for running and testing this library: splits T-SQL text into
' statements and translates the few T-SQL forms this library's SQL uses into SQLite.
Imports System.Text.RegularExpressions

Friend Class Statement
    Public Text As String
    Public Verb As String
    Public Parameters As New List(Of String)
End Class

Friend Module SqlText
    ''' <summary>Splits at semicolons outside quotes, brackets and comments; drops the dbo. prefix and N before '...'.</summary>
    Function Parse(sql As String) As List(Of Statement)
        Dim list As New List(Of Statement)
        Dim text As New StringBuilder()
        Dim current As New Statement()
        Dim hasCode = False
        Dim i = 0
        Do While i < sql.Length
            Dim c = sql(i)
            Dim nextChar = If(i + 1 < sql.Length, sql(i + 1), ControlChars.NullChar)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim closing = If(c = "["c, "]"c, c)
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = closing Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = closing Then
                            j += 2
                            Continue Do
                        End If
                        Exit Do
                    End If
                    j += 1
                Loop
                Dim token = sql.Substring(i, Math.Min(j + 1, sql.Length) - i)
                i += token.Length
                If c = "["c AndAlso token.Equals("[dbo]", StringComparison.OrdinalIgnoreCase) AndAlso i < sql.Length AndAlso sql(i) = "."c Then
                    i += 1
                    Continue Do
                End If
                text.Append(token)
                hasCode = True
            ElseIf c = "-"c AndAlso nextChar = "-"c Then
                Dim j = sql.IndexOf(ControlChars.Lf, i)
                i = If(j < 0, sql.Length, j)
            ElseIf c = "/"c AndAlso nextChar = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                text.Append(" "c)
            ElseIf c = ";"c Then
                If hasCode Then list.Add(Finish(current, text.ToString()))
                text.Clear()
                current = New Statement()
                hasCode = False
                i += 1
            ElseIf c = "@"c OrElse c = "_"c OrElse c = "#"c OrElse Char.IsLetter(c) Then
                Dim j = i + 1
                Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".IndexOf(sql(j)) >= 0)
                    j += 1
                Loop
                Dim word = sql.Substring(i, j - i)
                i = j
                ' Only the dbo prefix is removed; any other schema prefix reaches SQLite, which
                ' reads it as the name of an attached database.
                If j < sql.Length AndAlso sql(j) = "."c AndAlso word.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then
                    i += 1
                    Continue Do
                End If
                If j < sql.Length AndAlso sql(j) = "'"c AndAlso word.Equals("N", StringComparison.OrdinalIgnoreCase) Then Continue Do
                If c = "@"c AndAlso Not word.StartsWith("@@") AndAlso Not current.Parameters.Contains(word) Then current.Parameters.Add(word)
                text.Append(word)
                hasCode = True
            Else
                text.Append(c)
                If Not Char.IsWhiteSpace(c) Then hasCode = True
                i += 1
            End If
        Loop
        If hasCode Then list.Add(Finish(current, text.ToString()))
        Return list
    End Function

    Private Function Finish(statement As Statement, text As String) As Statement
        statement.Text = text.Trim()
        statement.Verb = Regex.Match(statement.Text, "^\w+").Value.ToUpperInvariant()
        ' Only CREATE TABLE is rewritten. Other T-SQL reaches SQLite as written, so forms SQLite
        ' lacks, such as SELECT TOP, fail here though SQL Server runs them.
        If Regex.IsMatch(statement.Text, "^CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then statement.Text = TranslateTable(statement.Text)
        Return statement
    End Function

    Private ReadOnly SizedType As New Regex("\b(char|varchar|nchar|nvarchar|decimal|numeric|binary|varbinary)\s*\(\s*(\d+|max)\s*(?:,\s*(\d+)\s*)?\)", RegexOptions.IgnoreCase)
    Private ReadOnly TextType As New Regex("(?<=\s)(n?(?:var)?char_\w+|uniqueidentifier)(?=[\s,)])", RegexOptions.IgnoreCase)

    ''' <summary>
    ''' CREATE TABLE: varchar(10) becomes varchar_10, decimal(18,2) decimal_18_2, varchar(max) varchar_max (SQLite keeps the
    ''' declared type, so results get their TDS type from it), and text and uniqueidentifier columns compare as SQL Server does.
    ''' </summary>
    Private Function TranslateTable(sql As String) As String
        sql = SizedType.Replace(sql, Function(m) m.Groups(1).Value & "_" & m.Groups(2).Value & If(m.Groups(3).Success, "_" & m.Groups(3).Value, ""))
        Return TextType.Replace(sql, "$1 COLLATE SQLSERVER")
    End Function
End Module
