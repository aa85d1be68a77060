''' <summary>
''' Loads, searches and saves one shared dataset: the first button fills it through the first
''' adapter, the search button clears it and refills it through the second adapter using the text
''' box value, and the save button writes edits back through the first adapter.
''' </summary>
Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Hämta"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.Fill(DataSet11)
    End Sub
#End Region

#Region "Sök"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter2.SelectCommand.Parameters("Anv").Value = TextBox1.Text
        OleDbDataAdapter2.SelectCommand.Parameters("lösen").Value = "%"
        ' Fill adds rows to what is already there, so clearing first keeps earlier rows out of the
        ' search result.
        DataSet11.Clear()
        OleDbDataAdapter2.Fill(DataSet11)

    End Sub
#End Region


#Region "Spara"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.Update(DataSet11)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

#End Region
End Class
