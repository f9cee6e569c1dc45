' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' Only the members that the program calls are here; each call is handed on to SQLite through
' Mono.Data.Sqlite. The file that the connection string names (VaastuSyvavo.mdb) is an SQLite
' database; where it is missing, it is made from the SQL script of the same name beside it.
' Jet's unquoted yes/no literals are turned into 1 and 0, and a reader holds its rows in memory,
' so readers may stay open while the one shared connection runs other commands or is closed.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private ReadOnly file As String
        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim m As Match = Regex.Match(connectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            file = m.Groups(1).Value.Trim().Replace("\"c, Path.DirectorySeparatorChar)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim script As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not IO.File.Exists(file)
            If create AndAlso Not IO.File.Exists(script) Then
                Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
            End If
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            If create Then
                Using cmd As New SqliteCommand(IO.File.ReadAllText(script), Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of KeyValuePair(Of String, Object))

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values.Add(New KeyValuePair(Of String, Object)(name, value))
        End Sub
    End Class

    Public Class OleDbCommand

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>Jet SQL as SQLite takes it: the unquoted yes and no become 1 and 0.</summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim parts() As String = Regex.Split(CommandText, "('(?:[^']|'')*')")
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i), "\byes\b", "1", RegexOptions.IgnoreCase)
                parts(i) = Regex.Replace(parts(i), "\bno\b", "0", RegexOptions.IgnoreCase)
            Next
            If Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Dim cmd As New SqliteCommand(String.Join("", parts), Connection.Sqlite)
            For Each p As KeyValuePair(Of String, Object) In Parameters.Values
                cmd.Parameters.Add(New SqliteParameter(p.Key, p.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim table As New DataTable
            Using cmd As SqliteCommand = ToSqlite(), reader As SqliteDataReader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return New OleDbDataReader(table)
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly table As DataTable
        Private row As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            Me.table = table
        End Sub

        Public Function Read() As Boolean
            row += 1
            Return row < table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return table.Rows(row)(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return table.Rows(row)(ordinal)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal table As DataTable) As Integer
            Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(table)
            End Using
        End Function
    End Class
End Namespace
