' Stand-in for System.Data.OleDb with the Jet 4.0 provider (Windows only; Mono's OleDb throws
' NotImplementedException): connection, command and parameters as the program uses them, handing the
' work to SQLite through Mono.Data.Sqlite. An .mdb file here is an SQLite file.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public Class OleDbParameter
        Public ParameterName As String
        Public Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend Items As New List(Of OleDbParameter)
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            AddWithValue = New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Items.Add(AddWithValue)
        End Function
        Public Function Add(ByVal parameterName As String, ByVal type As OleDbType) As OleDbParameter
            Return AddWithValue(parameterName, Nothing)
        End Function
        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class OleDbConnection
        Friend Lite As SqliteConnection
        ' Takes "PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =<path>" as the code writes it. Native
        ' SQLite does not see MONO_IOMAP, so the path's backslashes become slashes; like Jet, a missing
        ' file is an error rather than a new empty database.
        Public Sub New(ByVal connectionString As String)
            Lite = New SqliteConnection("Data Source=" & DataSource(connectionString) & ";FailIfMissing=True")
        End Sub
        Friend Shared Function DataSource(ByVal connectionString As String) As String
            Return Regex.Match(connectionString, "DATA SOURCE\s*=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim().Replace("\", "/")
        End Function
        Public ReadOnly Property State As ConnectionState
            Get
                Return Lite.State
            End Get
        End Property
        Public Sub Open()
            Lite.Open()
        End Sub
        Public Sub Close()
            Lite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection
        Public Sub New(Optional ByVal cmdText As String = "", Optional ByVal connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub
        ' The statement in SQLite's dialect with the parameters bound by position (Jet's ? ignores
        ' their names); dates go in as the one text form they are stored in. A closed or missing
        ' connection throws InvalidOperationException, as OleDb does.
        Private Function Lite() As SqliteCommand
            Lite = New SqliteCommand(JetSql.ToSqlite(CommandText), If(Connection Is Nothing, Nothing, Connection.Lite))
            For Each p As OleDbParameter In Parameters.Items
                Lite.Parameters.Add(New SqliteParameter With {.Value = If(TypeOf p.Value Is Date, JetSql.JetDate(p.Value), p.Value)})
            Next
        End Function
        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Lite().ExecuteReader())
        End Function
        Public Function ExecuteNonQuery() As Integer
            Return Lite().ExecuteNonQuery()
        End Function
    End Class
End Namespace
