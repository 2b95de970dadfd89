Option Explicit On 

Imports System.Data.OleDb

Public Class Form6

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Writes the pending row changes in DataSet51 back to the database through
        ' OleDbDataAdapter1's commands; the message appears only if Update returns without
        ' throwing.
        OleDbDataAdapter1.Update(DataSet51)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The "anv" parameter must be set before Fill so adapter 2's select query runs with the
        ' text typed in TextBox1.
        OleDbDataAdapter2.SelectCommand.Parameters("anv").Value = TextBox1.Text

        ' Clearing first keeps rows from an earlier load from staying mixed in with the new
        ' results.
        DataSet51.Clear()
        OleDbDataAdapter2.Fill(DataSet51)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloads through OleDbDataAdapter1, replacing whatever the last load or search put in
        ' DataSet51.
        DataSet51.Clear()
        OleDbDataAdapter1.Fill(DataSet51)

    End Sub

    Private Sub OleDbDataAdapter2_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter2.RowUpdated

    End Sub
End Class
