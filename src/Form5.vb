' Lets the user search, list and edit rows through two OleDb data adapters that share one dataset,
' and save or restore numbered copies of an Access database file. Button1 fills DataSet41 through
' OleDbDataAdapter1 using two text-box values as query parameters, Button3 fills it unfiltered
' through OleDbDataAdapter2, and Button2 writes pending edits back through OleDbDataAdapter2.
' Forty-eight further buttons copy slang.mdb to or from one of 24 numbered files, then open
' OleDbConnection1, run OleDbCommand1 and close the connection. Slot N is saved by Button(2N+2)
' and restored by Button(2N+3); for slot 15 that gives Button32 and Button33.
Imports System.Windows.Forms

Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler below uses the form's controls, adapters, connection and dataset without null
    ''' checks, so each relies on InitializeComponent having run in this constructor first.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    ''' <summary>
    ''' Runs a filtered search: both text boxes feed the select command's parameters, then the
    ''' dataset is emptied and refilled from OleDbDataAdapter1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' OleDb binds parameters by position, not by name, so "Maka" and "Make" only pick entries
        ' in the Parameters collection; the string indexer throws if no parameter has that name.
        ' An empty text box passes an empty string, not DBNull.
        OleDbDataAdapter1.SelectCommand.Parameters("Maka").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("Make").Value = TextBox2.Text


        ' Fill adds to whatever the dataset already holds, so without this Clear each search would
        ' stack its rows on the previous results. Clear also discards edits not yet written by
        ' Button2.
        DataSet41.Clear()
        OleDbDataAdapter1.Fill(DataSet41)

    End Sub


    ''' <summary>
    ''' Nothing runs as the user types; the search happens only when Button1 is clicked.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Writes DataSet41's inserted, changed and deleted rows back through OleDbDataAdapter2's
    ''' commands, which may differ from the adapter that filled the rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Update works through the rows in turn and stops at the first failing row, so rows
            ' written before an error stay saved while the rest keep their pending state.
            OleDbDataAdapter2.Update(DataSet41)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Leaving here keeps the success message below from appearing after an error; the user
            ' sees only the exception text.
            Exit Sub
        End Try

        MessageBox.Show("Programet är uppdaterat")
    End Sub

    ''' <summary>
    ''' Unfiltered listing; it fills through the same adapter that Button2 uses for saving.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Loads the whole Ftg table with no filter. Clearing first keeps each click from
        ' appending every row again; like Sök, it drops edits not yet saved with Spara.
        DataSet41.Clear()
        OleDbDataAdapter2.Fill(DataSet41)
    End Sub

    ''' <summary>
    ''' Saves slot 15: copies slang.mdb onto slang_15.mdb; Button33 copies it back.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim s As String

        ' s is the source and d the destination of FileCopy; the save and restore handlers differ
        ' only in which of the two holds slang.mdb.
        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_15.mdb"

        'kopiaera 
        FileCopy(s, d)

        ' The copy runs before this open, so if FileCopy throws, no database command runs and no
        ' message appears. The connection must be open before ExecuteNonQuery, which fails on a
        ' closed connection.
        OleDbConnection1.Open()

        ' The count of affected rows that ExecuteNonQuery returns is discarded; only the command's
        ' side effect matters here.
        OleDbCommand1.ExecuteNonQuery()

        ' Closing right after the command keeps the connection from staying open between clicks.
        OleDbConnection1.Close()

        ' Shown only when the copy, open, command and close all completed without throwing.
        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 20: copies slang_20.mdb over slang.mdb; Button42 saves that slot.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang_20.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Saves slot 1 (slang.mdb to slang_1.mdb); Button5 restores it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_1.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 1, so anything written to slang.mdb since the matching Button4 click is
    ''' replaced by the saved copy.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang_1.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        ' DataSet41 is not reloaded after a restore, so rows already on screen stay as loaded
        ' until Button1 or Button3 is clicked again.
        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Saves slot 2 to slang_2.mdb, replacing any copy Button6 made earlier; Button7 restores it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_2.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub


    ''' <summary>
    ''' Saves slot 3 (slang_3.mdb); Button9 restores it.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_3.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 4 (slang_4.mdb); Button11 restores it.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_4.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 5 (slang_5.mdb); Button13 restores it.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_5.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 6 (slang_6.mdb); Button15 restores it.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_6.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 7 (slang_7.mdb); Button17 restores it.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_7.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Saves slot 8 (slang_8.mdb); Button19 restores it.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_8.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 9 (slang_9.mdb); Button21 restores it.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_9.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 10 (slang_10.mdb); Button23 restores it. From here the button number is no longer
    ''' close to the slot number: 2×10+2 gives Button22.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_10.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 11 (slang_11.mdb); Button25 restores it.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_11.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 12 (slang_12.mdb); Button27 restores it.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_12.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 13 (slang_13.mdb); Button29 restores it.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim s As String

        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_13.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 14 (slang_14.mdb); Button31 restores it. Slot 15's save is Button32, which comes
    ''' earlier in this class.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_14.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Saves slot 16 (slang_16.mdb); Button35 restores it.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_16.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Saves slot 17 (slang_17.mdb); Button37 restores it.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_17.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 18 (slang_18.mdb); Button39 restores it.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_18.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 19 (slang_19.mdb); Button41 restores it.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_19.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 20 (slang_20.mdb); its restore, Button43, comes near the top of this class.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_20.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 21 (slang_21.mdb); Button45 restores it.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_21.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 22 (slang_22.mdb); Button47 restores it.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_22.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Saves slot 23 (slang_23.mdb); Button49 restores it.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_23.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Saves slot 24, the highest slot: 2×24+2 gives Button50, writing slang_24.mdb; Button51
    ''' restores it.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim s As String


        s = "c:\program\sb lorbenor\slang\slang.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang_24.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 2 from slang_2.mdb; it needs a prior Button6 save, because FileCopy throws
    ''' when the source file does not exist.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_2.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub


    ''' <summary>
    ''' Restores slot 3 from slang_3.mdb (saved by Button8).
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_3.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 4 from slang_4.mdb (saved by Button10).
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_4.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 5 from slang_5.mdb (saved by Button12).
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_5.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 6 from slang_6.mdb (saved by Button14).
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_6.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 7 from slang_7.mdb (saved by Button16).
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_7.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 8 from slang_8.mdb (saved by Button18).
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_8.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 9 from slang_9.mdb (saved by Button20).
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_9.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 10 from slang_10.mdb (saved by Button22).
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_10.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 11 from slang_11.mdb (saved by Button24).
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_11.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 12 from slang_12.mdb (saved by Button26).
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_12.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 13 from slang_13.mdb (saved by Button28).
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_13.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 14 from slang_14.mdb (saved by Button30).
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_14.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 15 from slang_15.mdb, the file written by Button32.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_15.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 16 from slang_16.mdb (saved by Button34).
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_16.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")


    End Sub

    ''' <summary>
    ''' Restores slot 17 from slang_17.mdb (saved by Button36).
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_17.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 18 from slang_18.mdb (saved by Button38).
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_18.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' Restores slot 19 from slang_19.mdb (saved by Button40). Slot 20's restore is Button43, so
    ''' the sequence jumps to Button45 next.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_19.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores slot 21 from slang_21.mdb (saved by Button44).
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_21.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores slot 22 from slang_22.mdb (saved by Button46).
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_22.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores slot 23 from slang_23.mdb (saved by Button48).
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_23.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores slot 24 from slang_24.mdb (saved by Button50); like every restore, it runs
    ''' OleDbCommand1 after the copy, just as the saves do.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Dim s As String
        s = "c:\program\sb lorbenor\slang\slang_24.mdb"

        Dim d As String
        d = "c:\program\sb lorbenor\slang\slang.mdb"

        'kopiaera 
        FileCopy(s, d)

        OleDbConnection1.Open()

        OleDbCommand1.ExecuteNonQuery()

        OleDbConnection1.Close()

        MessageBox.Show("Databasen är kopierad")

    End Sub

    ''' <summary>
    ''' RowUpdated is raised only during OleDbDataAdapter1.Update, once per row after its command
    ''' runs; the body takes no action, so the update outcome is left unchanged.
    ''' </summary>
    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub
End Class
