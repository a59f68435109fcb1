' Stand-in for System.Data.OleDb (see README.md), compiled into the program only when it is not
' built on Windows: Mono does not implement OleDb, and the Access engine is not to be had there.
' It hands the program's SQL on, unchanged, to SQLite through Mono.Data.Sqlite, with the
' connection string's Data Source and without its Provider. Only the members the program calls.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As New SqliteConnection()
        Private _connectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = value}
                Sqlite.ConnectionString = "Data Source=" & CStr(builder("Data Source"))
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New SqliteCommand()
        Private _connection As OleDbConnection

        Public Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public Property CommandText As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(ByVal value As String)
                Sqlite.CommandText = value
            End Set
        End Property

        ''' <summary>Like OleDb's, they fill the '?' marks in their order, whatever their names.</summary>
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.Sqlite).Fill(dataTable)
        End Function
    End Class
End Namespace
