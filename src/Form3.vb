' A form that edits rows held in DataSet11: one adapter reloads all rows, another loads the rows
' matching a typed Efternamn, and edits are saved through OleDbDataAdapter1.
Imports CrystalDecisions.CrystalReports.Engine
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Update the database
        Try
            OleDbDataAdapter1.Update(DataSet11)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Leaving here means the success message below appears only when the update raised no
            ' exception.
            Exit Sub
        End Try
        MessageBox.Show("Programet är uppdaterat")
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Clearing first makes the reload replace the rows already held instead of adding to them.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The typed text goes in as a parameter value, not as part of the query text.
        OleDbDataAdapter2.SelectCommand.Parameters("Efternamn").Value = TextBox1.Text
        DataSet11.Clear()
        ' These rows land in the same dataset that Button1 saves through OleDbDataAdapter1.
        OleDbDataAdapter2.Fill(DataSet11)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim Utskrift_form As New Form4
        Utskrift_form.Show()
        ' Dropping the local reference does not close the form, which stays open.
        Utskrift_form = Nothing

    End Sub

End Class
