Imports System.Drawing.Printing

Public Class Form3Tests
    Inherits Harness

    <Fact>
    Public Sub HamtaLoadsEveryPerson()
        ' Per's Barn20 is NULL, and Values turns DBNull into empty text, hence the "" expected for
        ' him.
        Sql("INSERT INTO Slang_in(Förnamn, Efternamn, Generation, Barn20) VALUES ('Anna', 'Lind', 1, 'Olle'), ('Per', 'Berg', 2, NULL)")
        Dim f As Form3 = Shown(Of Form3)()
        Click(f, "Button3")
        Assert.Equal({"Anna", "Per"}, Values(f.DataSet11.Slang_in, "Förnamn"))
        Assert.Equal({"1", "2"}, Values(f.DataSet11.Slang_in, "Generation"))
        Assert.Equal({"Olle", ""}, Values(f.DataSet11.Slang_in, "Barn20"))
        ' A second load must still give two rows, so loading replaces the table's contents instead
        ' of appending.
        Click(f, "Button3")
        Assert.Equal({"Anna", "Per"}, Values(f.DataSet11.Slang_in, "Förnamn"))
    End Sub

    <Fact>
    Public Sub HamtaWithoutTheDatabaseFailsAndMakesNone()
        File.Delete(Databas)
        Dim f As Form3 = Shown(Of Form3)()
        Assert.Throws(Of FileNotFoundException)(Sub() Click(f, "Button3"))
        Assert.False(File.Exists(Databas))
    End Sub

    <Fact>
    Public Sub SokMatchesTheSurnameAsTyped()
        Sql("INSERT INTO Slang_in(Förnamn, Efternamn) VALUES ('Anna', 'Lind'), ('Per', 'Lindberg'), ('Eva', 'Berg')")
        Dim f As Form3 = Shown(Of Form3)()
        Click(f, "Button3")
        ' The text reaches the query as typed, so % works as a wildcard: "Lind%" matches Lind and
        ' Lindberg, while plain "Lind" matches only Anna's exact surname.
        f.TextBox1.Text = "Lind%"
        Click(f, "Button2")
        Assert.Equal({"Lind", "Lindberg"}, Values(f.DataSet11.Slang_in, "Efternamn"))
        f.TextBox1.Text = "Lind"
        Click(f, "Button2")
        Assert.Equal({"Anna"}, Values(f.DataSet11.Slang_in, "Förnamn"))
    End Sub

    <Fact>
    Public Sub SparaWritesNewEditedAndDeletedRows()
        Sql("INSERT INTO Slang_in(Förnamn, Efternamn) VALUES ('Anna', 'Lind'), ('Per', 'Berg')")
        Dim f As Form3 = Shown(Of Form3)()
        Click(f, "Button3")
        Dim personer As DataTable = f.DataSet11.Slang_in
        ' One edit, one delete and one new row let a single save exercise the update, delete and
        ' insert commands together.
        personer.Rows(0)("Födelseort") = "Växjö"
        personer.Rows(1).Delete()
        Dim ny As DataRow = personer.NewRow()
        ny("Förnamn") = "Eva"
        ny("Generation") = 3
        ny("Barn20") = "Olle"
        personer.Rows.Add(ny)
        Click(f, "Button1")
        Assert.Equal({"Programet är uppdaterat"}, Messages)
        Dim rows As DataTable = Sql("SELECT Förnamn, Födelseort, Generation, Barn20 FROM Slang_in ORDER BY ID")
        Assert.Equal({"Anna", "Eva"}, Values(rows, "Förnamn"))
        Assert.Equal({"Växjö", ""}, Values(rows, "Födelseort"))
        ' Anna's Generation was never set and reads back empty, while Eva's 3 reads back as "3".
        Assert.Equal({"", "3"}, Values(rows, "Generation"))
        Assert.Equal({"", "Olle"}, Values(rows, "Barn20"))
    End Sub

    <Fact>
    Public Sub SparaShowsTheErrorAndKeepsARowChangedSinceItWasLoaded()
        Sql("INSERT INTO Slang_in(Förnamn, Efternamn) VALUES ('Anna', 'Lind')")
        Dim f As Form3 = Shown(Of Form3)()
        Click(f, "Button3")
        ' Changing the stored row after the load makes the form's copy stale; the save must then
        ' report something other than the success text and leave Förnamn as stored.
        Sql("UPDATE Slang_in SET Efternamn = 'Berg'")
        f.DataSet11.Slang_in.Rows(0)("Förnamn") = "Annika"
        Click(f, "Button1")
        Assert.DoesNotContain("Programet är uppdaterat", Assert.Single(Messages))
        Assert.Equal({"Anna"}, Values(Sql("SELECT Förnamn FROM Slang_in"), "Förnamn"))
    End Sub

    <Fact>
    Public Sub RapportShowsEveryPersonOnAsManyPagesAsNeeded()
        ' Each person has a child, so Form4 gives every entry four text lines plus a gap, five
        ' line heights; forty such entries are meant to overflow one page.
        For i As Integer = 1 To 40
            Sql("INSERT INTO Slang_in(Förnamn, Efternamn, Barn1) VALUES (?, 'Lind', 'Per')", "Person" & i)
        Next
        Click(Shown(Of Form3)(), "Button4")
        Dim rapport As Form4 = Application.OpenForms.OfType(Of Form4)().Single()
        Assert.Equal(40, rapport.DataSet11.Slang_in.Rows.Count)
        ' A PreviewPrintController collects the pages as images instead of sending them to a
        ' printer, so they can be counted.
        Dim preview As New PreviewPrintController
        rapport.PrintDocument1.PrintController = preview
        rapport.PrintDocument1.Print()
        Dim pages As Integer = preview.GetPreviewPageInfo().Length
        Assert.True(pages > 1)
        ' The second print must give the same count, which depends on BeginPrint setting Form4's
        ' person index back to zero.
        rapport.PrintDocument1.Print()
        Assert.Equal(pages, preview.GetPreviewPageInfo().Length)
    End Sub

    <Fact>
    Public Sub SkrivUtPrintsTheReportOnThePrinter()
        Sql("INSERT INTO Slang_in(Förnamn, Efternamn) VALUES ('Anna', 'Lind')")
        Click(Shown(Of Form3)(), "Button4")
        Dim rapport As Form4 = Application.OpenForms.OfType(Of Form4)().Single()
        ' Lets pending window messages for the newly opened Form4 run before the job count is
        ' taken.
        Application.DoEvents()
        Dim before As Integer = LastJob()
        ' Form4's Button1 puts a StandardPrintController on the document, so this print goes to
        ' the real print queue.
        Click(rapport, "Button1")
        Assert.True(LastJob() > before)
    End Sub

    ' The number of the newest job that CUPS has had.
    Private Shared Function LastJob() As Integer
        ' "-W all -o" lists completed and pending jobs alike, one per line, each starting with an
        ' id such as "queue-42".
        Dim lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim jobs As String() = lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' The part after the last hyphen is the job number, so "queue-42" gives 42; with no jobs
        ' DefaultIfEmpty makes the result 0.
        Return jobs.Select(Function(job) CInt(job.Split(" "c)(0).Split("-"c).Last())).DefaultIfEmpty(0).Max()
    End Function
End Class
