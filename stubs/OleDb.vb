' Stand-in for OLE DB and its Access (Jet) provider, which Mono does not have: these
' System.Data.OleDb classes hand on to SQLite through Mono.Data.Sqlite. The "Data Source=" of the
' connection string names the SQLite file; the Access SQL the forms send is translated first.
' Only the members that the forms call are here.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
    End Enum

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection
        Private _ConnectionString As String = ""

        ''' <summary>
        ''' Only "Data Source=" is used, its \ turned into /; Provider and the Jet password are
        ''' ignored. A missing file fails on Open, as in Access, instead of making an empty one.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return _ConnectionString
            End Get
            Set(value As String)
                Dim Kovetz As String = ""
                For Each Chelek As String In If(value, "").Split(";"c)
                    Dim Shiviyon As Integer = Chelek.IndexOf("="c)
                    If Shiviyon > 0 AndAlso String.Equals(Chelek.Substring(0, Shiviyon).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Kovetz = Chelek.Substring(Shiviyon + 1).Trim().Replace("\", "/")
                    End If
                Next
                Sqlite.ConnectionString = "Data Source=" & Kovetz & ";FailIfMissing=True"
                _ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If Sqlite.State <> ConnectionState.Closed Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType}
            Add(p)
            Return p
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Using c As New SqliteCommand
                HaavarLe(c)
                Return c.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Copies this command into a SQLite one: the translated SQL, and the parameters in the order
        ''' they were added, without their names, so that they fill the ? marks by position.
        ''' </summary>
        Friend Sub HaavarLe(c As SqliteCommand)
            c.Connection = If(Connection Is Nothing, Nothing, Connection.Sqlite)
            c.CommandText = Targem(CommandText)
            c.Parameters.Clear()
            For Each p As OleDbParameter In Parameters
                c.Parameters.Add(New SqliteParameter With {.Value = ErechLeSqlite(p.Value)})
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>Dates are stored as 'yyyy-MM-dd HH:mm:ss' text; Nothing as Null.</summary>
        Friend Shared Function ErechLeSqlite(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return value
        End Function

        ''' <summary>
        ''' Access SQL to SQLite: #MM/dd/yyyy# dates (Between takes both whole end days), DISTINCTROW,
        ''' DatePart, len(, @@IDENTITY, True/False, the Access DDL types, and a trailing ";". A LIKE
        ''' on the date columns the forms search (Tdate, Ttime) matches the date as Access shows it
        ''' in text here: dd/MM/yyyy, then the time when it has one. Text between quotes is left as it
        ''' is.
        ''' </summary>
        Friend Shared Function Targem(sql As String) As String
            sql = If(sql, "").Trim().TrimEnd(";"c).TrimEnd()

            ' DatePart('yyyy', x) -> CAST(strftime('%Y', x) AS INTEGER), up to the matching ")".
            Const DatePart As String = "\bDatePart\s*\(\s*'(yyyy|m|d)'\s*,"
            Dim m As Match = Regex.Match(sql, DatePart, RegexOptions.IgnoreCase)
            Do While m.Success
                Dim Sof As Integer = SogerTo(sql, m.Index + m.Length)
                Dim Mivne As String = If(m.Groups(1).Value.Length = 4, "%Y", "%" & m.Groups(1).Value.ToLowerInvariant())
                sql = sql.Substring(0, m.Index) & "CAST(strftime('" & Mivne & "'," &
                    sql.Substring(m.Index + m.Length, Sof - m.Index - m.Length) & ") AS INTEGER)" & sql.Substring(Sof + 1)
                m = Regex.Match(sql, DatePart, RegexOptions.IgnoreCase)
            Loop

            Dim DDL As Boolean = Regex.IsMatch(sql, "^(CREATE|ALTER)\b", RegexOptions.IgnoreCase)
            Dim Totzaa As New StringBuilder
            For Each Chelek As Match In Regex.Matches(sql, "'(?:[^']|'')*'|""[^""]*""|[^'""]+|['""]")
                Dim s As String = Chelek.Value
                If s.StartsWith("'") OrElse s.StartsWith("""") Then
                    Totzaa.Append(s)
                    Continue For
                End If
                s = Regex.Replace(s, "\bBetween\s+#([^#]+)#\s+And\s+#([^#]+)#",
                    Function(b) "Between " & TaarichSql(b.Groups(1).Value, False) & " And " & TaarichSql(b.Groups(2).Value, True),
                    RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "#([^#]+)#", Function(b) TaarichSql(b.Groups(1).Value, False))
                s = Regex.Replace(s, "\bDISTINCTROW\s+", "", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\blen\s*\(", "length(", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "(?<!\[)\bTrue\b(?!\])", "1", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "(?<!\[)\bFalse\b(?!\])", "0", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\b((?:\w+\.)?(?:Tdate|Ttime))(\s+LIKE)\b",
                    "(strftime('%d/%m/%Y', $1) || CASE strftime('%H:%M:%S', $1) WHEN '00:00:00' THEN '' ELSE strftime(' %H:%M:%S', $1) END)$2",
                    RegexOptions.IgnoreCase)
                If DDL Then
                    s = Regex.Replace(s, "\bCOUNTER\b(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                    s = Regex.Replace(s, "\bLONG\b", "INT", RegexOptions.IgnoreCase)
                    s = Regex.Replace(s, "\bYesNo\b", "BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0", RegexOptions.IgnoreCase)
                    s = Regex.Replace(s, "\b(MONEY|CURRENCY)\b", "DOUBLE", RegexOptions.IgnoreCase)
                End If
                Totzaa.Append(s)
            Next
            Return Totzaa.ToString()
        End Function

        ''' <summary>The index of the ")" that closes the "(" already open at start.</summary>
        Private Shared Function SogerTo(sql As String, start As Integer) As Integer
            Dim Omek As Integer = 1
            Dim Merchaot As Char = Nothing
            For i As Integer = start To sql.Length - 1
                Dim c As Char = sql(i)
                If Merchaot <> Nothing Then
                    If c = Merchaot Then Merchaot = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    Merchaot = c
                ElseIf c = "("c Then
                    Omek += 1
                ElseIf c = ")"c Then
                    Omek -= 1
                    If Omek = 0 Then Return i
                End If
            Next
            Throw New ArgumentException("DatePart without its closing ) in: " & sql)
        End Function

        ''' <summary>
        ''' A Jet #...# literal (month first) as stored text. A Between's upper end without a time
        ''' takes the whole day, so that a date stored with a time on that day is still in range.
        ''' </summary>
        Private Shared Function TaarichSql(literal As String, sofTvach As Boolean) As String
            Dim d As Date = Date.Parse(literal.Trim(), CultureInfo.InvariantCulture)
            If sofTvach AndAlso d.TimeOfDay = TimeSpan.Zero Then d = d.AddDays(1).AddSeconds(-1)
            Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New SqliteDataAdapter With {.SelectCommand = New SqliteCommand}
        Public Property SelectCommand As New OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        ''' <summary>
        ''' Opens and closes a closed connection, as OLE DB does. A DELETE or ALTER sent here runs and
        ''' adds no table.
        ''' </summary>
        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            SelectCommand.HaavarLe(Sqlite.SelectCommand)
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            SelectCommand.HaavarLe(Sqlite.SelectCommand)
            Return Sqlite.Update(dataSet, srcTable)
        End Function
    End Class

    ''' <summary>
    ''' Makes the INSERT and UPDATE for an adapter's SELECT. An UPDATE finds its row by the primary
    ''' key alone, so a SQLite text date or real number cannot fail the comparison of old values.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly Sqlite As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite) With {.ConflictOption = ConflictOption.OverwriteChanges}
            ' Added after the builder's own handler, so it sees the values the builder has set.
            AddHandler adapter.Sqlite.RowUpdating, AddressOf KeJet
        End Sub

        ''' <summary>Dates go in as 'yyyy-MM-dd HH:mm:ss' text; a Yes/No is never Null.</summary>
        Private Shared Sub KeJet(sender As Object, e As RowUpdatingEventArgs)
            If e.Command Is Nothing Then Exit Sub
            For Each p As DbParameter In e.Command.Parameters
                If TypeOf p.Value Is Date Then
                    Dim Erech As Object = OleDbCommand.ErechLeSqlite(p.Value)
                    p.DbType = DbType.String
                    p.Value = Erech
                ElseIf p.DbType = DbType.Boolean AndAlso (p.Value Is Nothing OrElse IsDBNull(p.Value)) Then
                    p.Value = False
                End If
            Next
        End Sub
    End Class

End Namespace
