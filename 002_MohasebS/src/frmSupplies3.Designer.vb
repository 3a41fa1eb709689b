<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplies3
    Inherits SEARCHSCREEN

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        SEARCHBUILD("اسم المورد")
        '
        'frmSupplies3
        '
        Me.Name = "frmSupplies3"
        Me.Text = "المشتريات بحث و طباعة"
        Me.ResumeLayout(False)
    End Sub
End Class
