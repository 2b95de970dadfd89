Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the job tests share: a temporary working folder holding slang.mdb, made from the schema, where
' the OleDb stand-in and Form5's FileCopy reach it under MONO_IOMAP=all; shown forms; and message
' boxes closed as they appear, and their texts kept in order.
Public MustInherit Class Harness
    Implements IDisposable

    Protected Const Databas As String = "c:/program/sb lorbenor/slang/slang.mdb"
    Private ReadOnly Start As String = Environment.CurrentDirectory
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private WithEvents Closer As New Timer With {.Interval = 20}
    Protected Messages As New List(Of String)

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, Path.GetDirectoryName(Databas)))
        Environment.CurrentDirectory = Folder
        Sql(File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(Harness).Assembly.Location), "SLANG.sql")))
        Closer.Start()
    End Sub

    ' Runs SQL on slang.mdb, or on another database file, with values bound to its "?" in order.
    Protected Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As DataTable
        Return SqlOn(Databas, text, values)
    End Function

    Protected Shared Function SqlOn(ByVal file As String, ByVal text As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=" & file), command As New SqliteCommand(text, connection)
            connection.Open()
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Dim rows As New DataTable
            Using reader As SqliteDataReader = command.ExecuteReader()
                rows.Load(reader)
            End Using
            Return rows
        End Using
    End Function

    ' A column's values as text, in row order; deleted rows are left out.
    Protected Shared Function Values(ByVal table As DataTable, ByVal column As String) As String()
        Return table.Select().Select(Function(row) row(column).ToString()).ToArray()
    End Function

    Protected Shared Function Shown(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Protected Shared Sub Click(ByVal form As Form, ByVal button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        Environment.CurrentDirectory = Start
        Directory.Delete(Folder, True)
    End Sub
End Class
