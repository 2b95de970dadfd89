''' <summary>
''' Checks Form6 against the Användare table: Button3 loads the users and can be clicked again
''' without doubling them, Button2 searches with the typed text as a pattern, and Button1 saves
''' edits and new users and reports "Databasen är uppdaterad".
''' </summary>
Public Class Form6Tests
    Inherits Harness

    <Fact>
    Public Sub HamtaLoadsEveryUser()
        Sql("INSERT INTO Användare(Anv, Lösen) VALUES ('admin', 'x'), ('anna', 'y')")
        Dim f As Form6 = Shown(Of Form6)()
        Click(f, "Button3")
        Assert.Equal({"admin", "anna"}, Values(f.DataSet51.Användare, "Anv"))
        Assert.Equal({"1", "2"}, Values(f.DataSet51.Användare, "ID"))
        Click(f, "Button3")
        Assert.Equal({"admin", "anna"}, Values(f.DataSet51.Användare, "Anv"))
    End Sub

    <Fact>
    Public Sub SokFindsTheUserAsTyped()
        Sql("INSERT INTO Användare(Anv, Lösen) VALUES ('admin', 'x'), ('anna', 'y'), ('per', 'z')")
        Dim f As Form6 = Shown(Of Form6)()
        ' No load comes first, so the search fills the table by itself; "a%" matches admin and
        ' anna but not per.
        f.TextBox1.Text = "a%"
        Click(f, "Button2")
        Assert.Equal({"admin", "anna"}, Values(f.DataSet51.Användare, "Anv"))
    End Sub

    <Fact>
    Public Sub SparaWritesUsers()
        Sql("INSERT INTO Användare(Anv, Lösen) VALUES ('admin', 'x')")
        Dim f As Form6 = Shown(Of Form6)()
        Click(f, "Button3")
        f.DataSet51.Användare.Rows(0)("Lösen") = "ny"
        ' The two values fill Anv and Lösen, and the database then assigns ID 2.
        f.DataSet51.Användare.Rows.Add("per", "z")
        Click(f, "Button1")
        Assert.Equal({"Databasen är uppdaterad"}, Messages)
        Dim rows As DataTable = Sql("SELECT Anv, Lösen, ID FROM Användare ORDER BY ID")
        Assert.Equal({"admin", "per"}, Values(rows, "Anv"))
        Assert.Equal({"ny", "z"}, Values(rows, "Lösen"))
        Assert.Equal({"1", "2"}, Values(rows, "ID"))
    End Sub
End Class
