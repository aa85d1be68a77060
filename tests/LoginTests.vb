Public Class LoginTests

    Private Function LoginWindow(user As String, password As String) As Form2
        FreshDatabase()
        Dim login As New Form2
        login.Show()
        Find(Of TextBox)(login, "TextBox1").Text = user
        Find(Of TextBox)(login, "TextBox2").Text = password
        Return login
    End Function

    <Fact>
    Public Sub TheFirstUserOpensTheMainWindow()
        Dim login As Form2 = LoginWindow("admin", "admin")
        Assert.Null(MessageOf(Find(Of Button)(login, "Button1")))
        Assert.NotNull(OpenForm(Of Form1)())
    End Sub

    <Fact>
    Public Sub AWrongPasswordShowsTheMessageAndNoMainWindow()
        Dim login As Form2 = LoginWindow("admin", "fel")
        Assert.Equal("Felaktig användare eller lösen", MessageOf(Find(Of Button)(login, "Button1")))
        Assert.Null(OpenForm(Of Form1)())
    End Sub

    <Fact>
    Public Sub WithoutADatabaseTheLoginFailsAndMakesNoFile()
        Dim login As Form2 = LoginWindow("admin", "admin")
        IO.File.Delete("Blma.mdb")
        Assert.ThrowsAny(Of Exception)(Sub() Find(Of Button)(login, "Button1").PerformClick())
        Assert.False(IO.File.Exists("Blma.mdb"))
    End Sub

    <Fact>
    Public Sub AvbrytClosesTheLoginWindow()
        Dim login As Form2 = LoginWindow("admin", "admin")
        Find(Of Button)(login, "Button2").PerformClick()
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheUsersAndTheReportWindows()
        Dim login As Form2 = LoginWindow("admin", "admin")
        Find(Of Button)(login, "Button1").PerformClick()
        Dim main As Form1 = OpenForm(Of Form1)()
        Find(Of Button)(main, "Button1").PerformClick()
        Find(Of Button)(main, "Button2").PerformClick()
        Assert.Equal("Användare", OpenForm(Of Form5)().Text)
        Assert.Equal("Rapport", OpenForm(Of Form3)().Text)
    End Sub

End Class
