Partial Class frmStocks3
    Inherits SEARCHSCREEN

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        SEARCHBUILD("اسم المخزن", True)
        '
        'frmStocks3
        '
        Me.Name = "frmStocks3"
        Me.Text = "المخازن بحث و طباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
