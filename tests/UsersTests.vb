Public Class UsersTests

    Private Function UsersWindow() As Form5
        FreshDatabase("INSERT INTO Anv (Anv, Lösen) VALUES ('kalle', 'hemligt')", "INSERT INTO Anv (Anv, Lösen) VALUES ('kajsa', 'kalle')")
        Dim users As New Form5
        users.Show()
        Return users
    End Function

    ' The users the grid shows.
    Private Function Shown(window As Form5) As String()
        Dim grid As DataGrid = Find(Of DataGrid)(window, "DataGrid1")
        Dim rows = CType(grid.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager).List
        Return rows.Cast(Of DataRowView).Select(Function(row) CStr(row("Anv"))).ToArray()
    End Function

    Private Function UsersTable(window As Form5) As DataTable
        Dim grid As DataGrid = Find(Of DataGrid)(window, "DataGrid1")
        Return CType(grid.DataSource, DataTable)
    End Function

    <Fact>
    Public Sub HämtaShowsEveryUser()
        Dim window As Form5 = UsersWindow()
        Find(Of Button)(window, "Button1").PerformClick()
        Assert.Equal({"admin", "kalle", "kajsa"}, Shown(window))
    End Sub

    <Fact>
    Public Sub SökShowsTheUsersWhoseNameIsLikeTheText()
        Dim window As Form5 = UsersWindow()
        Find(Of TextBox)(window, "TextBox1").Text = "kalle"
        Find(Of Button)(window, "Button3").PerformClick()
        Assert.Equal({"kalle"}, Shown(window))
    End Sub

    <Fact>
    Public Sub SparaWritesNewChangedAndDeletedUsers()
        Dim window As Form5 = UsersWindow()
        Find(Of Button)(window, "Button1").PerformClick()
        Dim table As DataTable = UsersTable(window)
        table.Rows.Add("nisse", "nytt")
        table.Select("Anv = 'kalle'")(0)("Lösen") = "bytt"
        table.Select("Anv = 'kajsa'")(0).Delete()
        Assert.Equal("Databasen är uppdaterad", MessageOf(Find(Of Button)(window, "Button2")))
        Assert.Equal({"admin admin", "kalle bytt", "nisse nytt"}, Query("SELECT Anv || ' ' || Lösen FROM Anv ORDER BY Anv"))
    End Sub

    <Fact>
    Public Sub SparaOfAUserChangedMeanwhileFailsAndWritesNothing()
        Dim window As Form5 = UsersWindow()
        Find(Of Button)(window, "Button1").PerformClick()
        Query("UPDATE Anv SET Lösen = 'annat' WHERE Anv = 'kalle'")
        UsersTable(window).Select("Anv = 'kalle'")(0)("Lösen") = "bytt"
        Assert.Throws(Of DBConcurrencyException)(Sub() Find(Of Button)(window, "Button2").PerformClick())
        Assert.Equal({"annat"}, Query("SELECT Lösen FROM Anv WHERE Anv = 'kalle'"))
    End Sub

End Class
