' Stand-in for the Jet OLE DB provider's OleDbCommand: its SQL goes unchanged to SQLite, each "?"
' bound by position to the value of the parameter in the same place.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly parameterList As New OleDbParameterCollection

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, CType(Connection, OleDbConnection).Sqlite)
            For Each p As DbParameter In parameterList
                command.Parameters.Add(New SqliteParameter With {.Value = p.Value})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' The rows are read whole, so that no SQLite statement stays open after the command.
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' The behavior argument is ignored in this stub, whereas the real OleDbCommand honours
            ' flags such as CloseConnection when its reader is closed.
            Using command As SqliteCommand = ToSqlite(), reader As SqliteDataReader = command.ExecuteReader()
                Dim rows As New DataTable
                rows.Load(reader)
                Return rows.CreateDataReader()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            ' The real OleDbCommand returns the first column of the first row; this stub throws on
            ' every call.
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function
    End Class

End Namespace
