' Stand-in for the program's data web service (WelvirexWebServiceSoapClient): the server behind it
' can't be had, so this replacement runs the program's T-SQL on PostgreSQL (Npgsql).
' It turns ▓ into ' and ░ into %, rewrites the T-SQL constructs the program sends into PostgreSQL,
' runs the statement and returns the rows with upper-case column names.
' Connection string: environment variable WELVIREX_DB. The second argument (WelvirexCodMode) is not checked.
' Errors are not caught: the program's callers have their own Try/Catch.
Imports System.Collections.Generic
Imports System.Text
Imports Npgsql

Namespace ServiceReference1
    Public Class WelvirexWebServiceSoapClient

        Private Const DefaultConnection As String = "Host=localhost;Username=welvirex;Password=welvirex;Database=welvirex"
        ' table -> column -> PostgreSQL data type, read once from the catalog
        Private Shared Types As Dictionary(Of String, Dictionary(Of String, String))

        ''' <summary>
        ''' Takes no endpoint or binding and opens nothing, unlike a generated SOAP client, whose
        ''' parameterless constructor reads its endpoint from the application's configuration; here
        ''' each call opens and closes its own PostgreSQL connection instead.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Function ReadData(ByVal sql As String, ByVal code As String) As DataSet
            Dim ds As New DataSet()
            Using cn As NpgsqlConnection = Open()
                Using da As New NpgsqlDataAdapter(Rewrite(sql, cn), cn)
                    da.Fill(ds)
                End Using
            End Using
            For Each t As DataTable In ds.Tables
                For Each c As DataColumn In t.Columns
                    c.ColumnName = c.ColumnName.ToUpperInvariant()
                Next
            Next
            Return ds
        End Function

        Public Sub SendData(ByVal sql As String, ByVal code As String)
            Using cn As NpgsqlConnection = Open()
                Using cmd As New NpgsqlCommand(Rewrite(sql, cn), cn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function Open() As NpgsqlConnection
            Dim cs As String = Environment.GetEnvironmentVariable("WELVIREX_DB")
            If String.IsNullOrEmpty(cs) Then cs = DefaultConnection
            Dim cn As New NpgsqlConnection(cs)
            cn.Open()
            Return cn
        End Function

        Private Shared Sub LoadTypes(ByVal cn As NpgsqlConnection)
            If Types IsNot Nothing AndAlso Types.Count > 0 Then Return
            Dim d As New Dictionary(Of String, Dictionary(Of String, String))
            Using cmd As New NpgsqlCommand("SELECT table_name, column_name, data_type FROM information_schema.columns WHERE table_schema = current_schema()", cn)
                Using r As NpgsqlDataReader = cmd.ExecuteReader()
                    While r.Read()
                        If Not d.ContainsKey(r.GetString(0)) Then d(r.GetString(0)) = New Dictionary(Of String, String)
                        d(r.GetString(0))(r.GetString(1)) = r.GetString(2)
                    End While
                End Using
            End Using
            Types = d
        End Sub

        ' ---------------------------------------------------------------- rewriting T-SQL -> PostgreSQL

        Private Shared Function Rewrite(ByVal sql As String, ByVal cn As NpgsqlConnection) As String
            LoadTypes(cn)
            Dim t As List(Of String) = Tokenize(sql.Replace("▓"c, "'"c).Replace("░"c, "%"c))
            If t.Count = 0 Then Return sql
            t = Converts(t)
            Dim verb As String = t(0).ToUpperInvariant()
            Dim limit As String = ""
            If verb = "SELECT" AndAlso t.Count > 2 AndAlso Up(t(1)) = "TOP" Then
                limit = " LIMIT " & t(2)
                t.RemoveRange(1, 2)
            End If
            If verb = "DELETE" AndAlso t.Count > 1 AndAlso Up(t(1)) <> "FROM" Then t.Insert(1, "FROM")

            ' tables named in the statement, for the column types
            Dim tables As New List(Of String)
            For Each s As String In t
                Dim n As String = s.ToLowerInvariant()
                If n.Contains(".") Then n = n.Substring(0, n.LastIndexOf("."c))
                If Types.ContainsKey(n) AndAlso Not tables.Contains(n) Then tables.Add(n)
            Next

            Dim drop(t.Count - 1) As Boolean
            Dim after(t.Count - 1) As String
            Aliases(t, drop, after)

            ' UPDATE ... SET list (assignments, not comparisons)
            Dim setFrom As Integer = -1, setTo As Integer = -1
            If verb = "UPDATE" Then
                Dim depth As Integer = 0
                For i As Integer = 0 To t.Count - 1
                    If t(i) = "(" Then depth += 1
                    If t(i) = ")" Then depth -= 1
                    If depth = 0 AndAlso Up(t(i)) = "SET" AndAlso setFrom < 0 Then setFrom = i
                    If depth = 0 AndAlso Up(t(i)) = "WHERE" AndAlso setFrom >= 0 AndAlso setTo < 0 Then setTo = i
                Next
                If setTo < 0 Then setTo = t.Count
            End If

            For i As Integer = 1 To t.Count - 2
                ' col = literal / col <> literal: bare 0/1 for flags, '' for numbers, dates, blank text
                If (t(i) = "=" OrElse t(i) = "<>") AndAlso IsName(t(i - 1)) AndAlso Not drop(i - 1) Then
                    Dim ty As String = ColType(t(i - 1), tables)
                    t(i + 1) = FixLiteral(ty, t(i + 1))
                    Dim inSet As Boolean = i > setFrom AndAlso i < setTo
                    If Not inSet AndAlso IsText(ty) AndAlso IsBlank(t(i + 1)) Then t(i - 1) = "rtrim(" & t(i - 1) & ")"
                End If
                ' LIKE: case-insensitive as under SQL Server's collation; numbers compared as text
                If Up(t(i)) = "LIKE" Then
                    t(i) = "ILIKE"
                    If IsName(t(i - 1)) AndAlso IsNumber(ColType(t(i - 1), tables)) Then t(i - 1) = "CAST(" & t(i - 1) & " AS text)"
                End If
            Next
            If verb = "INSERT" Then FixInsert(t, tables)

            Dim sb As New StringBuilder()
            For i As Integer = 0 To t.Count - 1
                If Not drop(i) Then
                    Dim s As String = If(t(i) = "+", "||", t(i))
                    If sb.Length > 0 Then sb.Append(" ")
                    sb.Append(s)
                End If
                If after(i) IsNot Nothing Then sb.Append(after(i))
            Next
            Return sb.ToString() & limit
        End Function

        ' NAME=expr items of every select list become expr AS "NAME"
        Private Shared Sub Aliases(ByVal t As List(Of String), ByVal drop() As Boolean, ByVal after() As String)
            For k As Integer = 0 To t.Count - 1
                If Up(t(k)) <> "SELECT" Then Continue For
                Dim start As Integer = k + 1, depth As Integer = 0, j As Integer = k + 1
                Do
                    Dim atEnd As Boolean = j >= t.Count
                    If Not atEnd Then
                        If t(j) = "(" Then depth += 1
                        If t(j) = ")" Then depth -= 1
                        atEnd = depth < 0 OrElse (depth = 0 AndAlso Up(t(j)) = "FROM")
                    End If
                    If atEnd OrElse (depth = 0 AndAlso t(j) = ",") Then
                        If j - start >= 3 AndAlso IsName(t(start)) AndAlso t(start + 1) = "=" Then
                            drop(start) = True
                            drop(start + 1) = True
                            after(j - 1) &= " AS """ & t(start).ToUpperInvariant() & """"
                        End If
                        start = j + 1
                    End If
                    If atEnd Then Exit Do
                    j += 1
                Loop
            Next
        End Sub

        ' INSERT INTO t(c1,..) VALUES(v1,..): fix each single-token value for its column's type
        Private Shared Sub FixInsert(ByVal t As List(Of String), ByVal tables As List(Of String))
            Dim cols As New List(Of String)
            Dim i As Integer = t.IndexOf("(")
            If i < 0 Then Return
            i += 1
            While i < t.Count AndAlso t(i) <> ")"
                If t(i) <> "," Then cols.Add(t(i))
                i += 1
            End While
            While i < t.Count AndAlso t(i) <> "("
                i += 1
            End While
            Dim n As Integer = 0, depth As Integer = 0, start As Integer = i + 1
            For j As Integer = i + 1 To t.Count - 1
                If t(j) = "(" Then depth += 1
                If t(j) = ")" Then depth -= 1
                If depth < 0 OrElse (depth = 0 AndAlso t(j) = ",") Then
                    If j - start = 1 AndAlso n < cols.Count Then t(start) = FixLiteral(ColType(cols(n), tables), t(start))
                    n += 1
                    start = j + 1
                    If depth < 0 Then Exit For
                End If
            Next
        End Sub

        ' what SQL Server makes of a bare 0/1 for a bit column and of '' for a number, date or time
        Private Shared Function FixLiteral(ByVal type As String, ByVal lit As String) As String
            If type = "boolean" AndAlso lit = "0" Then Return "false"
            If type = "boolean" AndAlso lit = "1" Then Return "true"
            If IsBlank(lit) Then
                If IsNumber(type) Then Return "0"
                If type = "date" OrElse type.StartsWith("timestamp") Then Return "'1900-01-01'"
                If type.StartsWith("time") Then Return "'00:00'"
            End If
            Return lit
        End Function

        ' CONVERT(type, x[, style]) -> to_char / CAST
        Private Shared Function Converts(ByVal t As List(Of String)) As List(Of String)
            Dim r As New List(Of String)
            Dim i As Integer = 0
            While i < t.Count
                If Up(t(i)) = "CONVERT" AndAlso i + 1 < t.Count AndAlso t(i + 1) = "(" Then
                    Dim args As New List(Of List(Of String)) From {New List(Of String)}
                    Dim depth As Integer = 0, j As Integer = i + 2
                    While j < t.Count
                        If t(j) = "(" Then depth += 1
                        If t(j) = ")" Then depth -= 1
                        If depth < 0 Then Exit While
                        If depth = 0 AndAlso t(j) = "," Then args.Add(New List(Of String)) Else args(args.Count - 1).Add(t(j))
                        j += 1
                    End While
                    Dim type As String = String.Join("", args(0)).ToLowerInvariant()
                    Dim x As String = String.Join(" ", Converts(args(1)))
                    Dim style As String = If(args.Count > 2, String.Join("", args(2)), "")
                    If style = "112" Then
                        r.Add("to_char(" & x & ",'YYYYMMDD')")
                    ElseIf style = "104" Then
                        r.Add("to_char(" & x & ",'DD.MM.YYYY')")
                    ElseIf type.StartsWith("time") OrElse type.StartsWith("date") Then
                        r.Add("CAST(" & x & " AS " & type & ")")
                    Else
                        r.Add("CAST(CAST(" & x & " AS text) AS " & type & ")")
                    End If
                    i = j + 1
                Else
                    r.Add(t(i))
                    i += 1
                End If
            End While
            Return r
        End Function

        Private Shared ReadOnly TwoChar() As String = {"<=", ">=", "<>", "!=", "||"}

        Private Shared Function Tokenize(ByVal s As String) As List(Of String)
            Dim t As New List(Of String)
            Dim i As Integer = 0
            While i < s.Length
                Dim c As Char = s(i)
                Dim j As Integer = i + 1
                If Char.IsWhiteSpace(c) Then
                    i += 1
                    Continue While
                ElseIf c = "'"c Then
                    While j < s.Length
                        If s(j) = "'"c Then
                            If j + 1 < s.Length AndAlso s(j + 1) = "'"c Then j += 1 Else Exit While
                        End If
                        j += 1
                    End While
                    j += 1
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "."c OrElse s(j) = "$"c)
                        j += 1
                    End While
                ElseIf i + 1 < s.Length AndAlso Array.IndexOf(TwoChar, s.Substring(i, 2)) >= 0 Then
                    j += 1
                End If
                j = Math.Min(j, s.Length)
                t.Add(s.Substring(i, j - i))
                i = j
            End While
            Return t
        End Function

        Private Shared Function ColType(ByVal name As String, ByVal tables As List(Of String)) As String
            Dim n As String = name.ToLowerInvariant()
            Dim col As String = n.Substring(n.LastIndexOf("."c) + 1)
            If n.Contains(".") Then
                Dim tb As String = n.Substring(0, n.LastIndexOf("."c))
                If Types.ContainsKey(tb) AndAlso Types(tb).ContainsKey(col) Then Return Types(tb)(col)
            End If
            For Each tb As String In tables
                If Types(tb).ContainsKey(col) Then Return Types(tb)(col)
            Next
            Return ""
        End Function

        Private Shared Function Up(ByVal s As String) As String
            Return s.ToUpperInvariant()
        End Function
        Private Shared Function IsName(ByVal s As String) As Boolean
            Return s.Length > 0 AndAlso (Char.IsLetter(s(0)) OrElse s(0) = "_"c)
        End Function
        Private Shared Function IsBlank(ByVal lit As String) As Boolean
            Return lit.Length >= 2 AndAlso lit(0) = "'"c AndAlso lit.Substring(1, lit.Length - 2).Trim(" "c).Length = 0
        End Function
        Private Shared Function IsNumber(ByVal type As String) As Boolean
            Return type = "integer" OrElse type = "bigint" OrElse type = "smallint" OrElse type = "numeric"
        End Function
        Private Shared Function IsText(ByVal type As String) As Boolean
            Return type = "character varying" OrElse type = "text" OrElse type = "character"
        End Function
    End Class
End Namespace
