Partial Class frmBanks2
    Inherits SEARCHSCREEN

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        SEARCHBUILD("اسم البنك", True)
        '
        'frmBanks2
        '
        Me.Name = "frmBanks2"
        Me.Text = "البنوك بحث و طباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
