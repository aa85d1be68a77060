''' <summary>
''' Fills the dataset with a query whose parameters come from the two text boxes, opens Form1 when
''' any row comes back and shows a message otherwise; Button2 closes this form.
''' </summary>
Public Class Form2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter1.SelectCommand.Parameters("anv").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = TextBox2.Text
        DataSet11.Clear()
        ' Fill returns the number of rows it added, so zero means no row matched both parameter
        ' values.
        If OleDbDataAdapter1.Fill(DataSet11) <> 0 Then
            Dim frm1 As Form1
            frm1 = New Form1
            frm1.Show()
            frm1 = Nothing
            OleDbConnection1.Close()
        Else
            System.Windows.Forms.MessageBox.Show("Felaktig användare eller lösen")
            OleDbConnection1.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
