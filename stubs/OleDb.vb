' Stand-in for System.Data.OleDb, which Mono does not implement and which needs an Access engine.
' It keeps the framework's names so the forms stay as they are, and opens the connection
' string's Data Source file as a SQLite database (Mono.Data.Sqlite). "\" in paths is taken as "/".
' Only the members the project calls are here. OleDb's "?" parameters stay positional.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Implements IDisposable

        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        ''' <summary>The Data Source part of the connection string, as written there.</summary>
        Public ReadOnly Property DataSource As String
            Get
                For Each parte As String In Split(ConnectionString, ";")
                    Dim clave() As String = Split(parte, "=", 2)
                    If UBound(clave) = 1 AndAlso LCase(Trim(clave(0))) = "data source" Then Return Trim(clave(1))
                Next
                Return ""
            End Get
        End Property

        Public Sub Open()
            Sqlite = New SqliteConnection("Data Source=" & DataSource.Replace("\", "/") & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly comando As SqliteCommand

        Public Sub New(ByVal sql As String, ByVal conexion As OleDbConnection)
            comando = New SqliteCommand(sql, conexion.Sqlite)
            Parameters = New OleDbParameterCollection(comando)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteReader() As Common.DbDataReader
            Return comando.ExecuteReader()
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return comando.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            comando.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly comando As SqliteCommand

        Friend Sub New(ByVal comando As SqliteCommand)
            Me.comando = comando
        End Sub

        ''' <summary>OleDb binds by position, so the name is not passed on.</summary>
        Public Sub AddWithValue(ByVal nombre As String, ByVal valor As Object)
            comando.Parameters.Add(New SqliteParameter() With {.Value = valor})
        End Sub
    End Class
End Namespace
