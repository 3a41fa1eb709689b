''' <summary>
''' The print preview: each print job hands its report to CrystalReportViewer1, refreshes it and
''' shows this form.
''' </summary>
Public Class frmPrint
    Inherits System.Windows.Forms.Form

    Public WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "frmPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معاينة الطباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
