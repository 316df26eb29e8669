' Stand-in for Microsoft SQL Server (part 2): runs T-SQL statements in SQLite. Splits batches into
' statements, rewrites the T-SQL that SQLite reads otherwise, keeps stored procedures (CREATE PROCEDURE)
' in a table of the database and runs them with the call's parameters, and writes the results as TDS tokens.
Partial Class Session
    ''' <summary>
    ''' Executes T-SQL for the session against its SQLite database and queues each reply as TDS
    ''' tokens. RunBatch, CallProcedure and RunProcedureBody all pass their text to ExecStatements,
    ''' which splits it into statements and sends each one through ExecStatement, Translate and
    ''' MakeCommand. An exception becomes an error token through Fail, which also sets LastError.
    ''' FmtOnly, Browse and LastIdentity keep their values from one batch to the next. EndProcedure
    ''' writes the return status only while LastError is empty, so it has to follow the
    ''' ExecStatements run it reports on.
    ''' </summary>
    Public Browse As Boolean, FmtOnly As Boolean
    Public LastError As String
    Private LastIdentity As Object = DBNull.Value
    Private Shared ReadOnly Ic As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Public Sub RunBatch(sql As String, prms As Dictionary(Of String, Object))
        LastError = Nothing
        If Regex.IsMatch(sql, "^\s*CREATE\s+PROC", Ic) Then
            Try
                StoreProcedure(sql)
            Catch ex As Exception
                Fail(ex.Message, &HFD)
            End Try
        Else
            ExecStatements(sql, prms, &HFD)
        End If
        If Not Tokens.Exists(Function(t) t(0) >= &HFD AndAlso t.Length = 13) Then AddDone(&HFD, 0, 0, 0)
    End Sub

    ' sp_executesql: the statement text with its parameters, answered as a procedure.
    Public Sub RunProcedureBody(sql As String, prms As Dictionary(Of String, Object))
        Dim ret As Integer = ExecStatements(sql, prms, &HFF)
        EndProcedure(ret)
    End Sub

    Public Sub CallProcedure(name As String, names As List(Of String), values As List(Of Object))
        name = Regex.Replace(name, "^.*\.|[\[\]]", "")
        Dim found As List(Of Object()) = Query("SELECT params, body FROM __procedures WHERE name = @n", New Dictionary(Of String, Object) From {{"n", name}})
        If found.Count = 0 Then
            Fail("Could not find stored procedure '" & name & "'.", &HFE)
            Return
        End If
        Dim prms As New Dictionary(Of String, Object)
        Dim declared As List(Of String()) = ParseParameters(CStr(found(0)(0)))
        For i As Integer = 0 To declared.Count - 1
            ' A declared parameter that the call leaves out becomes NULL here, and a default
            ' written in the declaration is never read. SQL Server uses that default, or fails the
            ' call when there is none.
            Dim v As Object = DBNull.Value
            Dim k As Integer = names.IndexOf(declared(i)(0))
            If k >= 0 Then v = values(k)
            prms(declared(i)(0)) = ConvertTo(v, declared(i)(1))
        Next
        EndProcedure(ExecStatements(CStr(found(0)(1)), prms, &HFF))
    End Sub

    Private Sub EndProcedure(ret As Integer)
        If LastError IsNot Nothing Then Return
        ' Only the return status goes back: OUTPUT parameters get no value returned here, unlike
        ' SQL Server, which sends their values back after the procedure.
        Tokens.Add(New Byte() {&H79}.Concat(BitConverter.GetBytes(ret)).ToArray())
        AddDone(&HFE, 0, 0, 0)
    End Sub

    Private Sub Fail(message As String, doneType As Byte)
        LastError = message
        Console.WriteLine("error: " & message)
        AddError(message)
        AddDone(doneType, 2, 0, 0)
        If doneType = &HFF Then AddDone(&HFE, 2, 0, 0)
    End Sub

    ' Runs the statements one by one; returns the value of RETURN (0 without one). Stops at the first error.
    Private Function ExecStatements(sql As String, prms As Dictionary(Of String, Object), doneType As Byte) As Integer
        LastError = Nothing
        For Each stmt As String In SplitStatements(sql)
            Try
                Dim ret As Object = ExecStatement(stmt.Trim(), prms, doneType)
                If ret IsNot Nothing Then Return CInt(ret)
            Catch ex As Exception
                Fail(Regex.Replace(ex.Message, "^SQLite error\s*", ""), doneType)
                Return 0
            End Try
        Next
        Return 0
    End Function

    Private Function ExecStatement(s As String, prms As Dictionary(Of String, Object), doneType As Byte) As Object
        Dim first As String = Regex.Match(s, "^\w*").Value.ToUpperInvariant()
        Select Case first
            Case ""
                Return Nothing
            Case "SET"
                ' SET options other than FMTONLY and NO_BROWSETABLE, such as NOCOUNT, are accepted
                ' and ignored here. SQL Server applies them, and with NOCOUNT ON it stops
                ' reporting the count of affected rows.
                Dim m As Match = Regex.Match(s, "^SET\s+(\w+)\s+(ON|OFF)", Ic)
                If m.Success AndAlso m.Groups(1).Value.ToUpperInvariant() = "FMTONLY" Then FmtOnly = m.Groups(2).Value.ToUpperInvariant() = "ON"
                If m.Success AndAlso m.Groups(1).Value.ToUpperInvariant() = "NO_BROWSETABLE" Then Browse = m.Groups(2).Value.ToUpperInvariant() = "ON"
                Return Nothing
            Case "RETURN"
                Dim expr As String = s.Substring(6).Trim()
                If expr = "" Then Return 0
                Dim v As Object = Scalar("SELECT " & Translate(expr), prms)
                Return If(IsDBNull(v), 0, CInt(v))
        End Select
        If FmtOnly AndAlso first <> "SELECT" Then Return Nothing
        If first = "INSERT" AndAlso Regex.IsMatch(s, "^INSERT\s+INTO\s+OPENROWSET", Ic) Then
            AddDone(doneType, &H10, &HC3, ExportToWorkbook(s, prms))
            Return Nothing
        End If
        Dim sql As String = If(Regex.IsMatch(s, "^CREATE\s+TABLE", Ic), TranslateCreateTable(s), Translate(s))
        Using cmd As SqliteCommand = MakeCommand(sql, prms)
            Dim count As Integer
            Using rd As SqliteDataReader = cmd.ExecuteReader()
                If rd.FieldCount > 0 Then
                    WriteResult(rd, doneType)
                    Return Nothing
                End If
                rd.Close()
                count = rd.RecordsAffected
            End Using
            If first = "INSERT" OrElse first = "UPDATE" OrElse first = "DELETE" Then
                If first = "INSERT" AndAlso count > 0 Then LastIdentity = Scalar("SELECT last_insert_rowid()", prms)
                AddDone(doneType, &H10, If(first = "INSERT", &HC3, If(first = "UPDATE", &HC5, &HC4)), count)
            Else
                AddDone(doneType, 0, 0, 0)
            End If
        End Using
        Return Nothing
    End Function

    ' A SQLite command with the statement's @parameters bound (names compared without case).
    Private Function MakeCommand(sql As String, prms As Dictionary(Of String, Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, Db)
        For Each m As Match In Regex.Matches(StripLiterals(sql), "(?<!@)@(\w+)")
            Dim name As String = m.Groups(1).Value
            If cmd.Parameters.Contains("@" & name) Then Continue For
            Dim v As Object = Nothing
            If Not prms.TryGetValue(name, v) Then v = DBNull.Value
            If TypeOf v Is DateTime Then v = TdsReader.DateText(CDate(v))
            If TypeOf v Is Boolean Then v = If(CBool(v), 1L, 0L)
            ' Decimal parameters are bound as Double here, so a value such as 0.1 is kept
            ' inexactly. SQL Server keeps decimal values exact.
            If TypeOf v Is Decimal Then v = CDbl(v)
            cmd.Parameters.Add(New SqliteParameter("@" & name, v))
        Next
        Return cmd
    End Function

    Private Function Scalar(sql As String, prms As Dictionary(Of String, Object)) As Object
        Using cmd As SqliteCommand = MakeCommand(sql, prms)
            Dim v As Object = cmd.ExecuteScalar()
            Return If(v Is Nothing, DBNull.Value, v)
        End Using
    End Function

    Private Function Query(sql As String, prms As Dictionary(Of String, Object)) As List(Of Object())
        Dim rows As New List(Of Object())
        Using cmd As SqliteCommand = MakeCommand(sql, prms), rd As SqliteDataReader = cmd.ExecuteReader()
            While rd.Read()
                Dim v(rd.FieldCount - 1) As Object
                rd.GetValues(v)
                rows.Add(v)
            End While
        End Using
        Return rows
    End Function

    ' ---- Stored procedures ----

    Private Sub StoreProcedure(sql As String)
        Dim m As Match = Regex.Match(sql, "^\s*CREATE\s+PROC(?:EDURE)?\s+([\w\.\[\]]+)(.*?)\bAS\b(.*)$", Ic)
        If Not m.Success Then Throw New Exception("Incorrect syntax in CREATE PROCEDURE.")
        Dim body As String = m.Groups(3).Value
        Dim block As Match = Regex.Match(body, "^\s*BEGIN\b(.*)\bEND\s*;?\s*$", Ic)
        If block.Success Then body = block.Groups(1).Value
        Dim p As New Dictionary(Of String, Object) From {
            {"n", Regex.Replace(m.Groups(1).Value, "^.*\.|[\[\]]", "")}, {"p", m.Groups(2).Value}, {"b", body}}
        ' A procedure with the same name is replaced without notice here, whereas SQL Server
        ' refuses CREATE PROCEDURE for a name already in use.
        Using cmd As SqliteCommand = MakeCommand("CREATE TABLE IF NOT EXISTS __procedures (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT);" &
                                                  "INSERT OR REPLACE INTO __procedures VALUES (@n, @p, @b)", p)
            cmd.ExecuteNonQuery()
        End Using
        AddDone(&HFD, 0, 0, 0)
    End Sub

    ' "@a int, @b nvarchar(50)" -> {name, type}
    Private Function ParseParameters(src As String) As List(Of String())
        Dim list As New List(Of String())
        For Each m As Match In Regex.Matches(src, "@(\w+)\s+(\w+(?:\s*\([^)]*\))?)", Ic)
            list.Add({m.Groups(1).Value.ToLowerInvariant(), m.Groups(2).Value.ToUpperInvariant()})
        Next
        Return list
    End Function

    Private Function ConvertTo(v As Object, type As String) As Object
        If IsDBNull(v) OrElse v Is Nothing Then Return DBNull.Value
        Try
            If type.Contains("CHAR") OrElse type.Contains("TEXT") Then Return Convert.ToString(v, Inv)
            If type.Contains("DATE") OrElse type.Contains("TIME") Then Return TdsReader.DateText(Convert.ToDateTime(v, Inv))
            If type = "BIT" Then Return If(Convert.ToBoolean(v, Inv), 1L, 0L)
            If type.Contains("INT") Then Return Convert.ToInt64(v, Inv)
            If type.StartsWith("FLOAT") OrElse type.StartsWith("REAL") OrElse type.StartsWith("DEC") OrElse type.StartsWith("NUM") OrElse type.Contains("MONEY") Then Return Convert.ToDouble(v, Inv)
        Catch ex As Exception
        End Try
        ' A value that does not convert to the declared type goes on unchanged here, whereas SQL
        ' Server fails the call with a conversion error.
        Return v
    End Function

    ' ---- T-SQL to SQLite ----

    ' Splits a batch or procedure body into statements: at ";" and where a new statement's keyword starts.
    Private Function SplitStatements(sql As String) As List(Of String)
        Dim result As New List(Of String), cur As New StringBuilder
        Dim depth As Integer = 0, i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim j As Integer = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                If j < 0 Then j = sql.Length - 1
                cur.Append(sql, i, j - i + 1)
                i = j + 1
                Continue While
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j As Integer = sql.IndexOf(vbLf, i)
                i = If(j < 0, sql.Length, j)
                Continue While
            ElseIf c = ";"c AndAlso depth = 0 Then
                result.Add(cur.ToString()) : cur.Clear()
                i += 1
                Continue While
            ElseIf Char.IsLetter(c) AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse "_@#.".Contains(sql(i - 1)))) Then
                Dim w As String = Regex.Match(sql.Substring(i), "^\w+").Value
                If depth = 0 AndAlso StartsStatement(w.ToUpperInvariant(), cur.ToString()) Then
                    result.Add(cur.ToString()) : cur.Clear()
                End If
                cur.Append(w)
                i += w.Length
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            cur.Append(c)
            i += 1
        End While
        result.Add(cur.ToString())
        Return result.FindAll(Function(x) x.Trim() <> "")
    End Function

    Private Function StartsStatement(w As String, cur As String) As Boolean
        If cur.Trim() = "" Then Return False
        Dim first As String = Regex.Match(cur.Trim(), "^\w*").Value.ToUpperInvariant()
        Select Case w
            Case "INSERT", "UPDATE", "DELETE", "RETURN", "CREATE"
                Return True
            Case "SELECT"
                Return Not (first = "INSERT" AndAlso Not Regex.IsMatch(StripLiterals(cur), "\b(VALUES|SELECT)\b", Ic))
            Case "SET"
                Return Not (first = "UPDATE" AndAlso Not Regex.IsMatch(cur, "\bSET\b", Ic))
        End Select
        Return False
    End Function

    ' Replaces string literals by '' so that patterns do not look inside them.
    Private Shared Function StripLiterals(sql As String) As String
        Return Regex.Replace(sql, "'(?:[^']|'')*'", "''")
    End Function

    ' Rewrites what SQLite reads otherwise, outside string literals.
    Private Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "(?<![\w'])N'", "'")
        Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*')")
        For i As Integer = 0 To parts.Length - 1 Step 2
            Dim p As String = parts(i)
            p = Regex.Replace(p, "(\[dbo\]|\bdbo)\s*\.\s*", "", Ic)
            ' SCOPE_IDENTITY() becomes the rowid of this session's last INSERT that affected rows,
            ' from any procedure or batch and any table. SQL Server limits it to identity values
            ' inserted in the current scope.
            p = Regex.Replace(p, "\bSCOPE_IDENTITY\s*\(\s*\)", If(IsDBNull(LastIdentity), "NULL", Convert.ToString(LastIdentity, Inv)), Ic)
            ' CONVERT(nvarchar(n), x, 105): the date as dd-mm-yyyy; x may hold one pair of brackets, as MIN(d.Datum).
            p = Regex.Replace(p, "\bCONVERT\s*\(\s*n?varchar\s*\(\s*\d+\s*\)\s*,\s*([^,()]+(?:\([^()]*\))?)\s*,\s*105\s*\)", "strftime('%d-%m-%Y', $1)", Ic)
            p = Regex.Replace(p, "(?<!@)@(\w+)", Function(m) "@" & m.Groups(1).Value.ToLowerInvariant())
            parts(i) = p
        Next
        Return String.Concat(parts).TrimEnd()
    End Function

    ' CREATE TABLE: IDENTITY column becomes INTEGER PRIMARY KEY AUTOINCREMENT, text columns compare without case.
    Private Function TranslateCreateTable(sql As String) As String
        sql = Translate(sql)
        Dim open As Integer = sql.IndexOf("("c), close As Integer = sql.LastIndexOf(")"c)
        Dim items As New List(Of String), depth As Integer = 0, start As Integer = open + 1
        For i As Integer = open + 1 To close
            If sql(i) = "("c Then depth += 1
            If sql(i) = ")"c Then depth -= 1
            If (sql(i) = ","c AndAlso depth = 0) OrElse i = close Then
                items.Add(sql.Substring(start, i - start).Trim())
                start = i + 1
            End If
        Next
        Dim identity As String = Nothing
        For i As Integer = 0 To items.Count - 1
            Dim col As Match = Regex.Match(items(i), "^(\[[^\]]+\]|\w+)\s+(\w+)(\s*\(\s*(\d+|max)\s*(,\s*\d+\s*)?\))?", Ic)
            If Regex.IsMatch(items(i), "\bIDENTITY\b", Ic) Then
                identity = col.Groups(1).Value.Trim("["c, "]"c)
                ' The seed and increment of IDENTITY are dropped, because SQLite numbers from 1
                ' upward. IDENTITY(100,10) therefore gives 1, 2, 3 here rather than 100, 110, 120.
                items(i) = col.Groups(1).Value & " INTEGER PRIMARY KEY AUTOINCREMENT"
            ElseIf col.Success AndAlso Not Regex.IsMatch(col.Groups(1).Value, "^(CONSTRAINT|PRIMARY|FOREIGN|UNIQUE|CHECK)$", Ic) Then
                Dim type As String = col.Groups(2).Value & If(col.Groups(4).Value.ToLowerInvariant() = "max", "", col.Groups(3).Value)
                Dim text As Boolean = Regex.IsMatch(col.Groups(2).Value, "CHAR|TEXT", Ic)
                items(i) = col.Groups(1).Value & " " & type & If(text, " COLLATE NOCASE", "") & items(i).Substring(col.Length)
            End If
        Next
        If identity IsNot Nothing Then
            items.RemoveAll(Function(x) Regex.IsMatch(x, "^(CONSTRAINT\s+\S+\s+)?PRIMARY\s+KEY\s*\(\s*\[?" & Regex.Escape(identity) & "\]?\s*\)$", Ic))
        End If
        Return sql.Substring(0, open + 1) & String.Join("," & vbCrLf, items) & ")"
    End Function

    ' ---- Results ----

    Private Class Column
        Public Name, Kind, BaseTable, BaseColumn As String
        Public MaxBytes As Integer = 8000
        Public IsKey, Identity As Boolean
    End Class

    Private Sub WriteResult(rd As SqliteDataReader, doneType As Byte)
        Dim cols As New List(Of Column)
        Dim schema As DataTable = Nothing
        Try
            schema = rd.GetSchemaTable()
        Catch ex As Exception
        End Try
        Dim rows As New List(Of Object())
        While rd.Read()
            Dim v(rd.FieldCount - 1) As Object
            rd.GetValues(v)
            rows.Add(v)
        End While
        For i As Integer = 0 To rd.FieldCount - 1
            Dim c As New Column With {.Name = rd.GetName(i)}
            Dim decl As String = rd.GetDataTypeName(i).ToUpperInvariant()
            Dim size As Match = Regex.Match(decl, "\((\d+)")
            If size.Success Then c.MaxBytes = Math.Min(8000, 2 * CInt(size.Groups(1).Value))
            c.Kind = KindOf(decl, rows, i)
            If schema IsNot Nothing Then
                Dim r As DataRow = schema.Rows(i)
                c.BaseTable = If(IsDBNull(r("BaseTableName")), "", CStr(r("BaseTableName")))
                c.BaseColumn = If(IsDBNull(r("BaseColumnName")), "", CStr(r("BaseColumnName")))
                c.IsKey = r("IsKey").Equals(True)
                c.Identity = r("IsAutoIncrement").Equals(True) OrElse (c.IsKey AndAlso decl = "INTEGER")
            End If
            cols.Add(c)
        Next
        Dim w As New TdsWriter
        w.Byte1(&H81) : w.UShort2(cols.Count)
        For Each c As Column In cols
            w.Bytes(New Byte() {0, 0, 0, 0})
            ' Always "nullable": the client reads the nullable types (INTN, FLTN, ...) only with that bit.
            w.UShort2(1 Or If(c.Identity, &H10, If(c.BaseTable <> "", 8, 0)))
            Select Case c.Kind
                Case "int" : w.Byte1(&H26) : w.Byte1(4)
                Case "bigint" : w.Byte1(&H26) : w.Byte1(8)
                Case "bit" : w.Byte1(&H68) : w.Byte1(1)
                Case "float" : w.Byte1(&H6D) : w.Byte1(8)
                Case "datetime" : w.Byte1(&H6F) : w.Byte1(8)
                Case Else : w.Byte1(&HE7) : w.UShort2(c.MaxBytes) : w.Bytes(Collation)
            End Select
            w.BVarchar(c.Name)
        Next
        Tokens.Add(w.ToArray())
        If Browse Then WriteBrowseInfo(cols)
        If FmtOnly Then rows.Clear()
        For Each row As Object() In rows
            w = New TdsWriter
            w.Byte1(&HD1)
            For i As Integer = 0 To cols.Count - 1
                WriteValue(w, cols(i), row(i))
            Next
            Tokens.Add(w.ToArray())
        Next
        AddDone(doneType, &H10, &HC1, rows.Count)
    End Sub

    ' TABNAME and COLINFO: base table, base column and key, which SqlCommandBuilder asks for.
    Private Sub WriteBrowseInfo(cols As List(Of Column))
        Dim tables As New List(Of String)
        For Each c As Column In cols
            If c.BaseTable <> "" AndAlso Not tables.Contains(c.BaseTable) Then tables.Add(c.BaseTable)
        Next
        Dim w As New TdsWriter
        For Each t As String In tables
            w.Byte1(1) : w.UShort2(t.Length) : w.Bytes(Encoding.Unicode.GetBytes(t))
        Next
        AddToken(&HA4, w)
        w = New TdsWriter
        For i As Integer = 0 To cols.Count - 1
            Dim c As Column = cols(i)
            Dim differs As Boolean = c.BaseColumn <> "" AndAlso c.BaseColumn <> c.Name
            w.Byte1(i + 1) : w.Byte1(tables.IndexOf(c.BaseTable) + 1)
            w.Byte1(If(c.BaseTable = "", 4, 0) Or If(c.IsKey, 8, 0) Or If(differs, &H20, 0))
            If differs Then w.BVarchar(c.BaseColumn)
        Next
        AddToken(&HA5, w)
    End Sub

    Private Function KindOf(decl As String, rows As List(Of Object()), i As Integer) As String
        Dim kind As String = Nothing
        If decl.Contains("CHAR") OrElse decl.Contains("TEXT") OrElse decl.Contains("CLOB") Then Return "nvarchar"
        If decl.Contains("BIGINT") Then Return "bigint"
        If decl.Contains("INT") Then kind = "int"
        If decl.StartsWith("BIT") OrElse decl.StartsWith("BOOL") Then Return "bit"
        If decl.Contains("DATE") OrElse decl.Contains("TIME") Then Return "datetime"
        ' Decimal, numeric and money columns are sent as 8-byte floats, so the client reads them
        ' as Double. SQL Server sends them as decimal or money types, which the client reads as
        ' Decimal.
        If Regex.IsMatch(decl, "FLOA|REAL|DOUB|DEC|NUM|MONEY") Then Return "float"
        For Each r As Object() In rows
            Dim v As Object = r(i)
            If IsDBNull(v) Then Continue For
            If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then Return "bigint"
                kind = "int"
            ElseIf kind Is Nothing Then
                If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return "float"
                If TypeOf v Is Boolean Then Return "bit"
                If TypeOf v Is DateTime Then Return "datetime"
                Return "nvarchar"
            End If
        Next
        Return If(kind, If(rows.Count = 0 AndAlso decl = "", "int", "nvarchar"))
    End Function

    Private Sub WriteValue(w As TdsWriter, c As Column, v As Object)
        If IsDBNull(v) OrElse v Is Nothing Then
            If c.Kind = "nvarchar" Then w.UShort2(&HFFFF) Else w.Byte1(0)
            Return
        End If
        Select Case c.Kind
            Case "int" : w.Byte1(4) : w.Bytes(BitConverter.GetBytes(Convert.ToInt32(v, Inv)))
            Case "bigint" : w.Byte1(8) : w.Bytes(BitConverter.GetBytes(Convert.ToInt64(v, Inv)))
            Case "bit" : w.Byte1(1) : w.Byte1(If(Convert.ToBoolean(v, Inv), 1, 0))
            Case "float" : w.Byte1(8) : w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v, Inv)))
            Case "datetime"
                Dim d As DateTime = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), Inv))
                w.Byte1(8)
                w.Bytes(BitConverter.GetBytes(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)))
                w.Bytes(BitConverter.GetBytes(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))))
            Case Else
                Dim s As String = If(TypeOf v Is DateTime, TdsReader.DateText(CDate(v)), Convert.ToString(v, Inv))
                ' Text past 4000 characters is cut off here, whereas SQL Server returns the whole
                ' of an nvarchar(max) value.
                If s.Length > 4000 Then s = s.Substring(0, 4000)
                w.UShort2(s.Length * 2) : w.Bytes(Encoding.Unicode.GetBytes(s))
        End Select
    End Sub

    ' INSERT INTO OPENROWSET('microsoft.jet.oledb.4.0', 'excel 8.0;HDR=Yes;database=FILE', 'select COLUMNS FROM [sheet$range]') SELECT ...
    ' appends the selected rows to the sheet of that workbook, the Excel stand-in's file, under its last used row;
    ' row 1 holds the column names.
    Private Function ExportToWorkbook(s As String, prms As Dictionary(Of String, Object)) As Integer
        Dim m As Match = Regex.Match(s, "^INSERT\s+INTO\s+OPENROWSET\s*\(\s*'(?:[^']|'')*'\s*,\s*'((?:[^']|'')*)'\s*,\s*'((?:[^']|'')*)'\s*\)(.*)$", Ic)
        Dim target As Match = Regex.Match(m.Groups(2).Value.Replace("''", "'"), "^\s*select\s+(.*?)\s+from\s+\[?([^\]$]+)\$", Ic)
        If Not m.Success OrElse Not target.Success Then Throw New Exception("Incorrect syntax near 'OPENROWSET'.")
        Dim path As String = Regex.Match(m.Groups(1).Value.Replace("''", "'"), "database=([^;]*)", Ic).Groups(1).Value.Trim()
        If IO.Path.DirectorySeparatorChar = "/"c Then path = path.Replace("\"c, "/"c)
        Dim book As Microsoft.Office.Interop.Excel.Workbook = New Microsoft.Office.Interop.Excel.Application().Workbooks.Add(path)
        Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = book.Worksheets(target.Groups(2).Value)
        Dim names() As String = target.Groups(1).Value.Split(","c)
        Dim cols(names.Length - 1) As Integer
        For i As Integer = 0 To names.Length - 1
            For c As Integer = 1 To 256
                If String.Equals(Convert.ToString(sheet.Cells(1, c).Value), names(i).Trim(" "c, "["c, "]"c), StringComparison.OrdinalIgnoreCase) Then cols(i) = c : Exit For
            Next
            If cols(i) = 0 Then Throw New Exception("The sheet " & target.Groups(2).Value & " has no column " & names(i).Trim() & ".")
        Next
        Dim row As Integer = 2
        While Array.Exists(cols, Function(c) sheet.Cells(row, c).Value IsNot Nothing)
            row += 1
        End While
        Dim rows As List(Of Object()) = Query(Translate(m.Groups(3).Value), prms)
        For Each r As Object() In rows
            For i As Integer = 0 To Math.Min(cols.Length, r.Length) - 1
                If Not IsDBNull(r(i)) Then sheet.Cells(row, cols(i)) = r(i)
            Next
            row += 1
        Next
        book.SaveAs(path)
        Return rows.Count
    End Function
End Class

' Text columns are created with COLLATE NOCASE; this replaces SQLite's NOCASE (which folds ASCII letters only)
' so that text compares without case as under SQL Server's default collation, accents included (é = É).
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Public Class NoCaseCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        ' Ordinal comparison orders by code point after case folding, so "é" sorts after "z" here,
        ' while SQL Server's collations place it next to "e".
        Return String.Compare(param1, param2, StringComparison.OrdinalIgnoreCase)
    End Function
End Class
