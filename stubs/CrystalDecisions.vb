' Stand-in for the Crystal Reports engine and viewer, which can't be had here: the types and members
' Form3 uses. A report holds the data handed to SetDataSource; the viewer shows its rows in a grid.
Namespace Global.CrystalDecisions.Shared

    Public Enum PaperOrientation
        DefaultPaperOrientation
    End Enum

    Public Enum PaperSize
        DefaultPaperSize
    End Enum

    Public Enum PaperSource
        Upper
    End Enum

    Public Enum PrinterDuplex
        [Default]
    End Enum

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Public Property PaperOrientation As CrystalDecisions.Shared.PaperOrientation
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
        Public Property PaperSource As CrystalDecisions.Shared.PaperSource
        Public Property PrinterDuplex As CrystalDecisions.Shared.PrinterDuplex
    End Class

    Public Class ReportClass
        Public ReadOnly Property PrintOptions As New PrintOptions
        Friend DataSource As Object

        Public Sub SetDataSource(dataSource As Object)
            Me.DataSource = dataSource
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private report As Object

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(value As Object)
                report = value
                grid.DataSource = CType(value, CrystalDecisions.CrystalReports.Engine.ReportClass).DataSource
            End Set
        End Property
    End Class

End Namespace
