' Stand-in for System.Data.OleDb (Microsoft Jet through OLE DB), which Mono does not implement.
' Only the members the program calls are here. They hand on to SQLite through Mono.Data.Sqlite and
' translate the few Jet constructs the program's SQL uses (TOP, Format(..,'Short Date'), #date#,
' [Select ...]. as t derived tables, lcase, Delete * from, ? markers, dates written as text).
' Compiled as source into the program, so these types are preferred to System.Data's.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean] = 11
    End Enum

    Public Class OleDbConnection
        Implements IDisposable
        Friend Inner As SqliteConnection
        Friend Pending As OleDbTransaction
        Private ReadOnly TableColumns As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal connectionString As String)
            Dim m As Match = Regex.Match(connectionString, "Data Source=([^;]+)", RegexOptions.IgnoreCase)
            Dim file As String = m.Groups(1).Value.Replace("\", IO.Path.DirectorySeparatorChar)
            ' Only Data Source is kept, with backslashes turned into the platform separator. The
            ' provider and every other connection string key are ignored, unlike OleDb, which
            ' hands the whole string to the provider.
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3;Journal Mode=WAL;Default Timeout=30")
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

        ''' <summary>One transaction at a time, as OleDb allows.</summary>
        Public Function BeginTransaction(ByVal level As IsolationLevel) As OleDbTransaction
            If Pending IsNot Nothing Then Throw New InvalidOperationException("OleDbConnection does not support parallel transactions.")
            ' The level argument is ignored and ReadCommitted is always requested, whereas OleDb
            ' uses the level it is given.
            Pending = New OleDbTransaction(Me, Inner.BeginTransaction(IsolationLevel.ReadCommitted))
            Return Pending
        End Function

        ''' <summary>A table's columns in order, each as "name|TYPE".</summary>
        Friend Function ColumnTypes(ByVal table As String) As List(Of String)
            SyncLock TableColumns
                If Not TableColumns.ContainsKey(table) Then
                    Dim cols As New List(Of String)
                    Using c As New SqliteCommand("pragma table_info(" & table & ")", Inner)
                        Using r As SqliteDataReader = c.ExecuteReader()
                            While r.Read()
                                cols.Add(r("name").ToString() & "|" & r("type").ToString().ToUpperInvariant())
                            End While
                        End Using
                    End Using
                    TableColumns(table) = cols
                End If
                Return TableColumns(table)
            End SyncLock
        End Function
    End Class

    Public Class OleDbTransaction
        Private ReadOnly Owner As OleDbConnection
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal tx As SqliteTransaction)
            Owner = connection
            Inner = tx
        End Sub

        Public Sub Commit()
            Inner.Commit()
            Owner.Pending = Nothing
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
            Owner.Pending = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Public ParameterName As String
        Public Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .Value = value}
            Items.Add(p)
            Return p
        End Function

        Public Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            ' The type is ignored and the value starts as Nothing, which Build sends as DBNull.
            ' OleDb instead creates a parameter of the given type.
            Return AddWithValue(name, Nothing)
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly Sql As String
        Private ReadOnly Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Sql = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The transaction argument is dropped, and Build joins every command to the connection's
        ''' pending transaction. OleDb instead requires the command to be given that transaction
        ''' explicitly.
        ''' </summary>
        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(commandText, connection)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = Build()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c As SqliteCommand = Build()
                Return c.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Build())
        End Function

        Private Function Build() As SqliteCommand
            Dim c As SqliteCommand = Connection.Inner.CreateCommand()
            Dim count As Integer
            c.CommandText = JetSql.Translate(Sql, Connection, count)
            ' When OLEDB_LOG is set, this stub appends each statement and its translation to that
            ' file, which OleDb never does.
            If Environment.GetEnvironmentVariable("OLEDB_LOG") <> "" Then IO.File.AppendAllText(Environment.GetEnvironmentVariable("OLEDB_LOG"), Sql & vbLf & "  -> " & c.CommandText & vbLf)
            If Connection.Pending IsNot Nothing Then c.Transaction = Connection.Pending.Inner
            For i As Integer = 0 To Parameters.Items.Count - 1
                c.Parameters.AddWithValue("@p" & i, JetSql.ToStored(Parameters.Items(i).Value))
            Next
            Return c
        End Function
    End Class

    ''' <summary>
    ''' The rows are read at once and the statement let go, so the reader holds no snapshot that
    ''' would refuse a write on its connection while the program reads on (Jet keeps none).
    ''' </summary>
    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly Fields As New List(Of String)
        Private ReadOnly Rows As New List(Of Object())
        Private Current As Integer = -1
        Private Closed As Boolean
        Private ReadOnly Names As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal c As SqliteCommand)
            Using c
                Using r As SqliteDataReader = c.ExecuteReader()
                    For i As Integer = 0 To r.FieldCount - 1
                        Fields.Add(r.GetName(i))
                        If Not Names.ContainsKey(r.GetName(i)) Then Names.Add(r.GetName(i), i)
                    Next
                    While r.Read()
                        Dim values(r.FieldCount - 1) As Object
                        r.GetValues(values)
                        Rows.Add(values)
                    End While
                End Using
            End Using
        End Sub

        Public Function Read() As Boolean
            If Current < Rows.Count Then Current += 1
            Return Current < Rows.Count
        End Function

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return Fields.Count
            End Get
        End Property

        Public Function GetName(ByVal i As Integer) As String
            Return Fields(i)
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Item(Names(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return Rows(Current)(i)
            End Get
        End Property

        Public Sub Close()
            ' After Close, Read here simply returns False, whereas OleDb's reader throws when Read
            ' is called on a closed reader.
            Current = Rows.Count
            Closed = True
        End Sub

        Public ReadOnly Property IsClosed() As Boolean
            Get
                Return Closed
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>Rewrites the Jet SQL the program writes into SQLite's dialect; quoted text is never rewritten.</summary>
    Friend Module JetSql
        Private Const Mark As Char = ChrW(1)
        Private ReadOnly Iso As String = "yyyy-MM-dd HH:mm:ss"

        Function Translate(ByVal sql As String, ByVal con As OleDbConnection, ByRef markers As Integer) As String
            ' 1. Take the quoted literals out, so that only the SQL itself is rewritten.
            Dim lits As New List(Of String)
            Dim code As New StringBuilder
            Dim i As Integer = 0
            While i < sql.Length
                If sql(i) = "'"c Then
                    Dim j As Integer = i + 1
                    Dim lit As New StringBuilder
                    While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                lit.Append("'"c) : j += 2 : Continue While
                            End If
                            Exit While
                        End If
                        lit.Append(sql(j)) : j += 1
                    End While
                    code.Append(Mark & lits.Count & Mark)
                    lits.Add(lit.ToString())
                    i = j + 1
                ElseIf sql(i) = "?"c Then
                    code.Append("@p" & markers) : markers += 1 : i += 1
                Else
                    code.Append(sql(i)) : i += 1
                End If
            End While
            Dim s As String = code.ToString()
            Dim lit1 As Func(Of String, String) = Function(n) lits(CInt(n))
            Dim newLit As Func(Of String, String) = Function(v)
                                                        lits.Add(v)
                                                        Return Mark & (lits.Count - 1) & Mark
                                                    End Function
            ' 2. Jet constructs.
            s = Regex.Replace(s, "\bdelete\s+\*\s+from\b", "delete from", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\blcase\s*\(", "lower(", RegexOptions.IgnoreCase)
            ' The format text inside Format(column, '...') is ignored, and the test becomes a
            ' comparison of dates only. Jet would compare the formatted text.
            s = Regex.Replace(s, "\bformat\s*\(\s*([\w\.\[\]]+)\s*," & "\s*" & Mark & "(\d+)" & Mark & "\s*\)\s*=\s*" & Mark & "(\d+)" & Mark, _
                Function(m As Match) "date(" & m.Groups(1).Value & ")=" & newLit(ParseDate(lit1(m.Groups(3).Value)).ToString("yyyy-MM-dd")), RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\blike\s+#([^#]+)#", Function(m As Match) "= " & newLit(ParseDate(m.Groups(1).Value, CultureInfo.InvariantCulture).ToString(Iso)), RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "#([^#]+)#", Function(m As Match) newLit(ParseDate(m.Groups(1).Value, CultureInfo.InvariantCulture).ToString(Iso)))
            s = Regex.Replace(s, "\[\s*(select\b[^\]]*?);?\s*\]\.", "($1)", RegexOptions.IgnoreCase)
            ' 3. TOP n becomes LIMIT n at the end of its own select (inner selects first).
            Dim tops As MatchCollection = Regex.Matches(s, "\bselect\s+top\s+(-?\d+)\s", RegexOptions.IgnoreCase)
            For k As Integer = tops.Count - 1 To 0 Step -1
                Dim m As Match = tops(k)
                Dim n As Integer = Math.Max(0, CInt(m.Groups(1).Value))
                Dim depth As Integer = 0
                Dim e As Integer = m.Index + m.Length
                While e < s.Length
                    If s(e) = "("c Then depth += 1
                    If s(e) = ")"c Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    End If
                    e += 1
                End While
                Dim body As String = s.Substring(m.Index + m.Length, e - m.Index - m.Length).TrimEnd().TrimEnd(";"c)
                s = s.Substring(0, m.Index) & "select " & body & " limit " & n & s.Substring(e)
            Next
            ' 4. Dates written as text into Date/Time columns are stored as ISO text.
            Dim ins As Match = Regex.Match(s, "^\s*insert\s+into\s+(\w+)\s*(\(([^\)]*)\))?\s*values\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If ins.Success Then
                Dim cols As List(Of String) = con.ColumnTypes(ins.Groups(1).Value)
                Dim names As New List(Of String)
                If ins.Groups(2).Success Then
                    For Each n As String In ins.Groups(3).Value.Split(","c) : names.Add(n.Trim()) : Next
                Else
                    For Each c As String In cols : names.Add(c.Split("|"c)(0)) : Next
                End If
                Dim vals() As String = ins.Groups(4).Value.Split(","c)
                For k As Integer = 0 To Math.Min(vals.Length, names.Count) - 1
                    Dim lm As Match = Regex.Match(vals(k), "^\s*" & Mark & "(\d+)" & Mark & "\s*$")
                    If lm.Success AndAlso IsDateColumn(cols, names(k)) Then
                        Dim d As Date
                        If Date.TryParse(lit1(lm.Groups(1).Value), d) Then lits(CInt(lm.Groups(1).Value)) = d.ToString(Iso)
                    End If
                Next
            End If
            ' 5. Put the literals back.
            Return Regex.Replace(s, Mark & "(\d+)" & Mark, Function(m As Match) "'" & lits(CInt(m.Groups(1).Value)).Replace("'", "''") & "'")
        End Function

        Private Function IsDateColumn(ByVal cols As List(Of String), ByVal name As String) As Boolean
            For Each c As String In cols
                If String.Equals(c.Split("|"c)(0), name, StringComparison.OrdinalIgnoreCase) Then Return c.EndsWith("|DATETIME")
            Next
            Return False
        End Function

        ''' <summary>Date text as VB writes it (current culture); a time alone lies on 1899-12-30 as in Jet.</summary>
        ''' <summary>Text compared with Format(..) is in the regional settings; a #...# literal, as Jet reads it, is month first.</summary>
        Function ParseDate(ByVal text As String, Optional ByVal culture As CultureInfo = Nothing) As Date
            Dim d As Date = Date.Parse(text.Trim(), If(culture, CultureInfo.CurrentCulture), DateTimeStyles.NoCurrentDateDefault)
            If d.Date = Date.MinValue Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
            Return d
        End Function

        Function ToStored(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            ' Dates are stored as text and Booleans as 1 or 0, whereas Jet keeps its own Date/Time
            ' and Yes/No types.
            If TypeOf v Is Date AndAlso CDate(v).Date = Date.MinValue Then Return New Date(1899, 12, 30).Add(CDate(v).TimeOfDay).ToString(Iso)
            If TypeOf v Is Date Then Return CDate(v).ToString(Iso)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            Return v
        End Function
    End Module

End Namespace
