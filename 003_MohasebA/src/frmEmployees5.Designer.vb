Partial Class frmEmployees5
    Inherits SEARCHSCREEN

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        SEARCHBUILD("اسم الموظف", False)
        '
        'frmEmployees5
        '
        Me.Name = "frmEmployees5"
        Me.Text = "المرتبات بحث و طباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
