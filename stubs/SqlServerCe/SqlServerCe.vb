' Stands in for SQL Server Compact 4 (System.Data.SqlServerCe) over Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Friend Sqlite As New SqliteConnection
        Private mConnectionString As String

        Public Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(value As String)
                mConnectionString = value
                Sqlite.ConnectionString = Map(value)
            End Set
        End Property

        Friend Shared Function Map(s As String) As String
            Dim b As New DbConnectionStringBuilder With {.ConnectionString = s}
            Return "Data Source=" & b("datasource").ToString & ";FailIfMissing=True"
        End Function

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class SqlCeCommand
        Friend Sqlite As New SqliteCommand
        Private mConnection As SqlCeConnection

        Public Sub New()
        End Sub

        Public Sub New(sql As String, connection As SqlCeConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        Public Property Connection As SqlCeConnection
            Get
                Return mConnection
            End Get
            Set(value As SqlCeConnection)
                mConnection = value
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public Property CommandText As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(value As String)
                Sqlite.CommandText = Regex.Replace(value, "Information_Schema\.Columns", "(SELECT m.name AS Table_Name, p.name AS Column_Name FROM sqlite_master m, pragma_table_info(m.name) p)", RegexOptions.IgnoreCase)
            End Set
        End Property

        Public ReadOnly Property Parameters As New SqlCeParameterCollection With {.Sqlite = Sqlite.Parameters}

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Sqlite.ExecuteScalar()
        End Function
    End Class

    Public Class SqlCeParameterCollection
        Friend Sqlite As SqliteParameterCollection

        Public Sub AddWithValue(name As String, value As Object)
            Sqlite.AddWithValue(name, value)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New(cmd As SqlCeCommand)
            SelectCommand = cmd.Sqlite
        End Sub

        Public Sub New(sql As String, cn As SqlCeConnection)
            Me.New(New SqlCeCommand(sql, cn))
        End Sub
    End Class

    Public Class SqlCeCommandBuilder
        ''' <summary>
        ''' The adapter is left without generated insert, update or delete commands, unlike SQL
        ''' Server Compact, where the builder supplies them when the adapter updates changed rows.
        ''' </summary>
        Public Sub New(da As SqlCeDataAdapter)
        End Sub
    End Class

    Public Class SqlCeEngine
        Private mConnectionString As String

        Public Sub New(connectionString As String)
            mConnectionString = connectionString
        End Sub

        Private Function Run(sql As String) As Object
            Using c As New SqliteConnection(SqlCeConnection.Map(mConnectionString))
                c.Open()
                Return New SqliteCommand(sql, c).ExecuteScalar()
            End Using
        End Function

        Public Sub Shrink()
            Run("VACUUM")
        End Sub

        ' Without a destination the file is compacted in place; a destination gets a new
        ' compacted copy and must not exist yet.
        Public Sub Compact(destConnection As String)
            If String.IsNullOrEmpty(destConnection) Then
                Run("VACUUM")
                Return
            End If
            Dim ziel = New DbConnectionStringBuilder With {.ConnectionString = destConnection}("datasource").ToString
            If IO.File.Exists(ziel) Then Throw New IO.IOException("The database file already exists: " & ziel)
            Run("VACUUM INTO '" & IO.Path.GetFullPath(ziel).Replace("'", "''") & "'")
        End Sub

        Public Function Verify() As Boolean
            Return Run("PRAGMA integrity_check").ToString = "ok"
        End Function

        ''' <summary>
        ''' Both arguments are ignored and the file given at construction is only vacuumed in place,
        ''' unlike SQL Server Compact, where the option decides how corrupted rows are treated.
        ''' </summary>
        Public Sub Repair(connectionString As String, options As RepairOption)
            Run("VACUUM")
        End Sub
    End Class

    Public Enum RepairOption
        RecoverCorruptedRows = 1
    End Enum
End Namespace
