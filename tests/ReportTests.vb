Public Class ReportTests

    <Fact>
    Public Sub TheReportShowsEveryPlant()
        FreshDatabase("INSERT INTO Blma (Land, Växt, Vatten) VALUES ('Sverige', 'Ros', 'Ofta')",
                      "INSERT INTO Blma (Land, Växt, Vatten) VALUES ('Kina', 'Bambu', 'Sällan')")
        Dim main As New Form1
        main.Show()
        Find(Of Button)(main, "Button2").PerformClick()
        Dim grid = CType(Find(Of Control)(OpenForm(Of Form3)(), "CrystalReportViewer1").Controls(0), DataGridView)
        Dim plants = grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) $"{row.Cells("Land").Value} {row.Cells("Växt").Value} {row.Cells("Vatten").Value}")
        Assert.Equal({"Sverige Ros Ofta", "Kina Bambu Sällan"}, plants)
    End Sub

End Class
