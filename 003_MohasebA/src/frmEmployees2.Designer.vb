Partial Class frmEmployees2
    Inherits SEARCHSCREEN

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        SEARCHBUILD("اسم الموظف", False)
        '
        'frmEmployees2
        '
        Me.Name = "frmEmployees2"
        Me.Text = "الموظفين بحث و طباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
