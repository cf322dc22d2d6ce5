' Part of the stand-in for Microsoft SQL Server: turns the few T-SQL forms the program's SQL holds into
' PostgreSQL ([names], CONVERT(DATETIME, '...', 102), SCOPE_IDENTITY(), ISNULL, N'...', <db>.dbo.<table>)
' and splits a batch into its statements. Everything else is passed through as written.
Module TSql

    Private ReadOnly ConvertDateTime As New RegularExpressions.Regex("CONVERT\s*\(\s*DATETIME\s*,\s*('[^']*')\s*,\s*\d+\s*\)", RegularExpressions.RegexOptions.IgnoreCase)
    Private ReadOnly DollarTag As New RegularExpressions.Regex("\G\$[A-Za-z_]*\$")

    ' Returns the statements of the batch, rewritten, without the separating semicolons.
    Function Statements(sql As String) As List(Of String)
        sql = ConvertDateTime.Replace(sql, "CAST($1 AS timestamp)")
        Dim result As New List(Of String)
        Dim current As New StringBuilder
        Dim hasCode As Boolean = False
        Dim i As Integer = 0
        Do While i < sql.Length
            Dim c As Char = sql(i)
            Dim rest As String = sql.Substring(i, Math.Min(2, sql.Length - i))
            Dim tag As RegularExpressions.Match = DollarTag.Match(sql, i)
            Dim copyTo As Integer = -1
            If c = "'"c Then
                copyTo = i + 1
                Do While copyTo < sql.Length AndAlso Not (sql(copyTo) = "'"c AndAlso Not (copyTo + 1 < sql.Length AndAlso sql(copyTo + 1) = "'"c))
                    copyTo += If(sql(copyTo) = "'"c, 2, 1)
                Loop
                copyTo += 1
            ElseIf c = """"c Then
                copyTo = EndOf(sql, """", i + 1)
            ElseIf rest = "--" Then
                copyTo = EndOf(sql, vbLf, i)
            ElseIf rest = "/*" Then
                copyTo = EndOf(sql, "*/", i + 2)
            ElseIf tag.Success Then
                copyTo = EndOf(sql, tag.Value, i + tag.Length)
            End If
            If copyTo >= 0 Then
                ' literal, quoted name, comment or dollar-quoted body: copied as it is
                current.Append(sql, i, Math.Min(copyTo, sql.Length) - i)
                hasCode = hasCode OrElse Not rest.StartsWith("--") AndAlso rest <> "/*"
                i = copyTo
            ElseIf c = "["c Then
                Dim close As Integer = EndOf(sql, "]", i)
                current.Append(""""c).Append(sql, i + 1, close - i - 2).Append(""""c)
                hasCode = True
                i = close
            ElseIf c = ";"c Then
                If hasCode Then result.Add(current.ToString())
                current.Clear()
                hasCode = False
                i += 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                Dim wordEnd As Integer = i
                Do While wordEnd < sql.Length AndAlso (Char.IsLetterOrDigit(sql(wordEnd)) OrElse "_@#$".IndexOf(sql(wordEnd)) >= 0)
                    wordEnd += 1
                Loop
                Dim word As String = sql.Substring(i, wordEnd - i)
                If word.ToUpperInvariant() = "N" AndAlso wordEnd < sql.Length AndAlso sql(wordEnd) = "'"c Then
                    word = ""                                           ' N'...' -> '...'
                ElseIf word.ToUpperInvariant() = "SCOPE_IDENTITY" Then
                    word = "lastval"
                ElseIf word.ToUpperInvariant() = "ISNULL" Then
                    word = "COALESCE"
                ElseIf String.Compare(sql, wordEnd, ".dbo.", 0, 5, StringComparison.OrdinalIgnoreCase) = 0 Then
                    word = ""                                           ' <db>.dbo.<table> -> dbo.<table>
                    wordEnd += 1
                End If
                current.Append(word)
                hasCode = True
                i = wordEnd
            Else
                current.Append(c)
                hasCode = hasCode OrElse Not Char.IsWhiteSpace(c)
                i += 1
            End If
        Loop
        If hasCode Then result.Add(current.ToString())
        Return result
    End Function

    ' Index just past the first [ending] at or after start (or the end of the text).
    Private Function EndOf(sql As String, ending As String, start As Integer) As Integer
        Dim found As Integer = sql.IndexOf(ending, Math.Min(start, sql.Length), StringComparison.Ordinal)
        Return If(found < 0, sql.Length, found + ending.Length)
    End Function

End Module
