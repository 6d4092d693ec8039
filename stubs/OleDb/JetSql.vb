' Part of the stand-in for the Microsoft Jet / Access OLE DB provider (System.Data.OleDb): what makes
' the program's Access SQL run unchanged on SQLite.
' - Dates are stored as text 'yyyy-MM-dd HH:mm:ss' (DATETIME columns, read back as Date by
'   Mono.Data.Sqlite), which sorts and compares as dates do. Date parameters, and dates written
'   into the SQL as 'dd/MM/yyyy' (as the program's French culture writes them), are turned into it.
' - The Access functions the SQL uses are SQLite functions here: CDate, DateValue, Month, Year,
'   Day, UCase, LCase (Trim is SQLite's own). Comparisons of text are case-insensitive, as in
'   Access (TEXT columns are COLLATE NOCASE, and so are UCase/LCase/Trim results).
' - "@name" parameters are "?" parameters, bound by position, as Jet does. True/False are SQLite's.
Imports System.Globalization
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Private Shared ReadOnly FrenchDate As New Regex("^\d{1,2}/\d{1,2}/\d{4}( \d{1,2}:\d{2}(:\d{2})?)?$")
        Private Shared ReadOnly FrenchFormats() As String = {"d/M/yyyy", "d/M/yyyy H:m", "d/M/yyyy H:m:s"}
        Private Shared ReadOnly StoredFormats() As String = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss"}

        Private Sub New()
        End Sub

        Friend Shared Sub RegisterFunctions()
            For Each t As Type In {GetType(JetCDate), GetType(JetDateValue), GetType(JetMonth), GetType(JetYear), GetType(JetDay), GetType(JetUCase), GetType(JetLCase)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        ' The file named by "data source" (|DataDirectory| is the program's folder), found whatever
        ' the letter case of its name, as on Windows.
        Friend Shared Function DataFile(connectionString As String) As String
            Dim source As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim equals As Integer = part.IndexOf("="c)
                If equals > 0 AndAlso part.Substring(0, equals).Trim().Equals("data source", StringComparison.OrdinalIgnoreCase) Then
                    source = part.Substring(equals + 1).Trim().Trim(""""c)
                End If
            Next
            If source.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
                source = If(folder Is Nothing, Global.System.Windows.Forms.Application.StartupPath, CStr(folder)) & "\" & source.Substring(15).TrimStart("\"c, "/"c)
            End If
            If IO.Path.DirectorySeparatorChar = "/"c Then source = source.Replace("\"c, "/"c)
            If source = "" OrElse IO.File.Exists(source) Then Return source
            Dim found As String = If(IO.Path.IsPathRooted(source), "/", ".")
            For Each name As String In source.Split("/"c)
                If name = "" Then Continue For
                Dim exact As String = IO.Path.Combine(found, name)
                If Not IO.File.Exists(exact) AndAlso Not IO.Directory.Exists(exact) AndAlso IO.Directory.Exists(found) Then
                    exact = If(IO.Directory.GetFileSystemEntries(found).FirstOrDefault(Function(entry) String.Equals(IO.Path.GetFileName(entry), name, StringComparison.OrdinalIgnoreCase)), exact)
                End If
                found = exact
            Next
            Return If(IO.File.Exists(found), found, source)
        End Function

        ' The Access SQL for SQLite: 'dd/MM/yyyy' literals become stored dates, "@name" becomes "?",
        ' UCase/LCase/Trim results compare case-insensitively. The rest is left as written.
        Friend Shared Function Translate(sql As String) As String
            Dim result As New StringBuilder()
            Dim opened As New Stack(Of Boolean)()
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso Not (sql(j) = "'"c AndAlso (j + 1 >= sql.Length OrElse sql(j + 1) <> "'"c))
                        j += If(sql(j) = "'"c, 2, 1)
                    End While
                    Dim written As Date? = TextDate(sql.Substring(i + 1, Math.Min(j, sql.Length) - i - 1))
                    If written.HasValue Then
                        result.Append("'").Append(Stored(written.Value)).Append("'")
                    Else
                        result.Append(sql, i, Math.Min(j + 1, sql.Length) - i)
                    End If
                    i = j + 1
                ElseIf c = "["c Then
                    Dim j As Integer = sql.IndexOf("]"c, i)
                    If j < 0 Then j = sql.Length - 1
                    result.Append(sql, i, j - i + 1)
                    i = j + 1
                ElseIf c = "@"c Then
                    result.Append("?")
                    i += 1
                    While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                        i += 1
                    End While
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j As Integer = i
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                    Dim word As String = sql.Substring(i, j - i)
                    result.Append(word)
                    Dim k As Integer = j
                    While k < sql.Length AndAlso sql(k) = " "c
                        k += 1
                    End While
                    If k < sql.Length AndAlso sql(k) = "("c Then
                        opened.Push(word.Equals("UCase", StringComparison.OrdinalIgnoreCase) OrElse word.Equals("LCase", StringComparison.OrdinalIgnoreCase) OrElse word.Equals("Trim", StringComparison.OrdinalIgnoreCase))
                        result.Append("(")
                        j = k + 1
                    End If
                    i = j
                Else
                    If c = "("c Then opened.Push(False)
                    result.Append(c)
                    If c = ")"c AndAlso opened.Count > 0 AndAlso opened.Pop() Then result.Append(" COLLATE NOCASE")
                    i += 1
                End If
            End While
            Return result.ToString()
        End Function

        ' A parameter's value as the database stores it: dates as text, Yes/No as 1/0.
        Friend Shared Function ToStored(p As OleDbParameter) As Object
            Dim value As Object = p.Value
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            If TypeOf value Is Date Then Return Stored(CDate(value))
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            If TypeOf value Is Decimal Then Return CDbl(value)
            If TypeOf value Is Char Then Return value.ToString()
            If TypeOf value Is String Then
                Dim text As String = CStr(value)
                ' A date given as text: Jet converts it as the culture writes dates.
                If p.TypeSet AndAlso (p.OleDbType = OleDbType.Date OrElse p.OleDbType = OleDbType.DBDate OrElse p.OleDbType = OleDbType.DBTimeStamp) Then Return Stored(Date.Parse(text, CultureInfo.CurrentCulture))
                If p.SourceColumn = "" AndAlso TextDate(text).HasValue Then Return Stored(TextDate(text).Value)
            End If
            Return value
        End Function

        ' A date written as text, as the culture (or else the French way, dd/MM/yyyy) writes it.
        Private Shared Function TextDate(text As String) As Date?
            Dim d As Date
            text = text.Trim()
            If Not FrenchDate.IsMatch(text) Then Return Nothing
            If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            If Date.TryParseExact(text, FrenchFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        Friend Shared Function Stored(value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' A value read in SQL as a date (CDate of Access), or Nothing if it is none.
        Friend Shared Function AsDate(value As Object) As Date?
            If TypeOf value Is String Then
                Dim text As String = CStr(value).Trim()
                Dim d As Date
                If Date.TryParseExact(text, StoredFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            ElseIf TypeOf value Is Double OrElse TypeOf value Is Long Then
                Return Date.FromOADate(Convert.ToDouble(value))
            End If
            Return Nothing
        End Function

    End Class

    <SqliteFunction(Name:="CDate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date? = JetSql.AsDate(args(0))
            Return If(d.HasValue, JetSql.Stored(d.Value), CObj(DBNull.Value))
        End Function
    End Class

    <SqliteFunction(Name:="DateValue", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDateValue
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date? = JetSql.AsDate(args(0))
            Return If(d.HasValue, JetSql.Stored(d.Value.Date), CObj(DBNull.Value))
        End Function
    End Class

    <SqliteFunction(Name:="Month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date? = JetSql.AsDate(args(0))
            Return If(d.HasValue, CObj(CLng(d.Value.Month)), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date? = JetSql.AsDate(args(0))
            Return If(d.HasValue, CObj(CLng(d.Value.Year)), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="Day", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDay
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date? = JetSql.AsDate(args(0))
            Return If(d.HasValue, CObj(CLng(d.Value.Day)), DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="UCase", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetUCase
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is DBNull.Value, args(0), Convert.ToString(args(0), CultureInfo.InvariantCulture).ToUpper())
        End Function
    End Class

    <SqliteFunction(Name:="LCase", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetLCase
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is DBNull.Value, args(0), Convert.ToString(args(0), CultureInfo.InvariantCulture).ToLower())
        End Function
    End Class

End Namespace
