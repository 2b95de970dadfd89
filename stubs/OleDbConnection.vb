' Stand-in for the Jet OLE DB provider's OleDbConnection, which Mono lacks: the Jet database named
' by the connection string's Data Source is an SQLite file reached through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString As String

        ' The Windows path as MONO_IOMAP=all reaches it from FileCopy: backslashes as slashes, the
        ' drive letter as a folder "c:" under the working directory, and case folded as Windows does.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim windowsPath As String = Text.RegularExpressions.Regex.Match(ConnectionString, "Data Source=([^;]*)").Groups(1).Value
                Return IO.Path.GetFullPath(windowsPath.Replace("\", "/").ToLowerInvariant())
            End Get
        End Property

        Public Overrides Sub Open()
            If Not IO.File.Exists(DataSource) Then Throw New IO.FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            Sqlite = New SqliteConnection("Data Source=" & DataSource)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

End Namespace
