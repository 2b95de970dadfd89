''' <summary>
''' Drives Form5 on a fresh slang.mdb: the window set Main opens, loading and searching Ftg
''' marriages, saving them, and the numbered buttons that copy the whole database to and from slot
''' files. Each test seeds rows with Sql, shows the form, clicks buttons by name, then checks
''' DataSet41 or the files themselves, with message box texts gathered in Messages.
''' </summary>
Public Class Form5Tests
    Inherits Harness

    <Fact>
    Public Sub MainOpensEveryWindowAndEndsWithForm5()
        Dim open As String() = Nothing
        ' The tick comes once Main's message loop runs; it records every window title and closes
        ' Form5, which lets Application.Run return so Main ends.
        Dim check As New Timer With {.Interval = 100}
        AddHandler check.Tick, Sub()
                                   check.Stop()
                                   open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Text).ToArray()
                                   Application.OpenForms.OfType(Of Form5)().Single().Close()
                               End Sub
        check.Start()
        Module1.Main()
        Assert.Equal({"Användare", "Uppdatera", "Välj startpunkt för forskningen"}, open.OrderBy(Function(t) t).ToArray())
    End Sub

    <Fact>
    Public Sub HamtaLoadsEveryMarriageOnce()
        Sql("INSERT INTO Ftg(Make, Maka) VALUES ('Karl', 'Anna'), ('Per', 'Eva')")
        Dim f As Form5 = Shown(Of Form5)()
        Click(f, "Button3")
        Assert.Equal({"Karl", "Per"}, Values(f.DataSet41.Ftg, "Make"))
        Click(f, "Button3")
        Assert.Equal({"Karl", "Per"}, Values(f.DataSet41.Ftg, "Make"))
    End Sub

    <Fact>
    Public Sub SokFindsByTheWifeOrTheHusband()
        Sql("INSERT INTO Ftg(Make, Maka) VALUES ('Karl', 'Anna'), ('Per', 'Eva'), ('Nils', 'Stina')")
        Dim f As Form5 = Shown(Of Form5)()
        Click(f, "Button3")
        ' Eva matches Per's marriage through the wife box and Karl his own through the husband
        ' box, so both rows show and Nils's does not.
        f.TextBox1.Text = "Eva"
        f.TextBox2.Text = "Karl"
        Click(f, "Button1")
        Assert.Equal({"Karl", "Per"}, Values(f.DataSet41.Ftg, "Make"))
    End Sub

    <Fact>
    Public Sub SparaGivesANewRowItsIdFromTheDatabase()
        Sql("INSERT INTO Ftg(Make, Maka) VALUES ('Karl', 'Anna')")
        Dim f As Form5 = Shown(Of Form5)()
        Click(f, "Button3")
        f.DataSet41.Ftg.Rows(0)("Hemort") = "Växjö"
        ' The 99 given as ID is not kept; the saved row gets 2 from the database.
        f.DataSet41.Ftg.AddFtgRow("Per", "Eva", Nothing, "Gifta", 99)
        Click(f, "Button2")
        Assert.Equal({"Programet är uppdaterat"}, Messages)
        Dim rows As DataTable = Sql("SELECT Make, Hemort, ID FROM Ftg ORDER BY ID")
        Assert.Equal({"Karl", "Per"}, Values(rows, "Make"))
        Assert.Equal({"Växjö", ""}, Values(rows, "Hemort"))
        Assert.Equal({"1", "2"}, Values(rows, "ID"))
    End Sub

    <Fact>
    Public Sub SparaShowsTheErrorForARowChangedSinceItWasLoaded()
        Sql("INSERT INTO Ftg(Make, Maka) VALUES ('Karl', 'Anna')")
        Dim f As Form5 = Shown(Of Form5)()
        Click(f, "Button3")
        Sql("UPDATE Ftg SET Hemort = 'Malmö'")
        f.DataSet41.Ftg(0).Maka = "Annika"
        Click(f, "Button2")
        Assert.DoesNotContain("Programet är uppdaterat", Assert.Single(Messages))
        Assert.Equal({"Anna"}, Values(Sql("SELECT Maka FROM Ftg"), "Maka"))
    End Sub

    <Fact>
    Public Sub EachSlotStoresAndRestoresItsOwnFile()
        Sql("INSERT INTO Ftg(Make) VALUES ('Karl')")
        Dim f As Form5 = Shown(Of Form5)()
        ' Button5 restores slot 1 before anything was stored there, so it throws and Ftg keeps
        ' Karl.
        Assert.Throws(Of FileNotFoundException)(Sub() Click(f, "Button5"))
        Assert.Equal({"Karl"}, Values(Sql("SELECT Make FROM Ftg"), "Make"))
        For n As Integer = 1 To 24
            Sql("UPDATE Ftg SET Make = ?", "Make" & n)
            Sql("INSERT INTO Slang_in(Förnamn) VALUES ('Anna')")
            ' Store buttons are 2n+2, Button4 for slot 1 to Button50 for slot 24; each copies
            ' slang.mdb to slang_n.mdb and leaves Slang_in empty in the working file.
            Click(f, "Button" & (2 * n + 2))
            Dim slot As String = "c:/program/sb lorbenor/slang/slang_" & n & ".mdb"
            Assert.Equal({"Make" & n}, Values(SqlOn(slot, "SELECT Make FROM Ftg"), "Make"))
            Assert.Equal({"Anna"}, Values(SqlOn(slot, "SELECT Förnamn FROM Slang_in"), "Förnamn"))
            Assert.Equal({"Make" & n}, Values(Sql("SELECT Make FROM Ftg"), "Make"))
            Assert.Empty(Sql("SELECT * FROM Slang_in").Rows)
        Next
        For n As Integer = 1 To 24
            Sql("INSERT INTO Slang_in(Förnamn) VALUES ('Anna')")
            ' Restore buttons are 2n+3, Button5 to Button51; Slang_in is expected empty afterwards
            ' even though each slot file holds an Anna row.
            Click(f, "Button" & (2 * n + 3))
            Assert.Equal({"Make" & n}, Values(Sql("SELECT Make FROM Ftg"), "Make"))
            Assert.Empty(Sql("SELECT * FROM Slang_in").Rows)
        Next
        ' 24 stores plus 24 restores give 48 messages, so the failed Button5 click adds none.
        Assert.Equal(48, Messages.Count)
    End Sub
End Class
