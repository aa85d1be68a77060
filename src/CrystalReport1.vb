' The report of the plants in table Blma of Blma.mdb, read into DataSet1's Blma table.
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter
        adapter.SelectCommand = New System.Data.OleDb.OleDbCommand
        adapter.SelectCommand.CommandText = "SELECT * FROM Blma"
        adapter.SelectCommand.Connection = New System.Data.OleDb.OleDbConnection
        adapter.SelectCommand.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Blma\Blma.mdb"
        Dim data As New DataSet1
        adapter.Fill(data, "Blma")
        SetDataSource(data.Blma)
    End Sub
End Class
