Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crystalReport11 As WindowsApplication27.CrystalReport1
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crystalReport11 = New WindowsApplication27.CrystalReport1
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.crystalReport11
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(688, 512)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'crystalReport11
        '
        Me.crystalReport11.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport11.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport11.PrintOptions.PaperSource = CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport11.PrintOptions.PrinterDuplex = CrystalDecisions.[Shared].PrinterDuplex.[Default]
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(688, 510)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CrystalReportViewer1})
        Me.Name = "Form3"
        Me.Text = "Rapport"
        Me.ResumeLayout(False)

    End Sub

End Class
