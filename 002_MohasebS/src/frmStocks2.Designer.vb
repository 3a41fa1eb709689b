<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStocks2
    Inherits RECORDSSCREEN

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column SKITM(i + 1), each with its caption to the right, in
    ''' two columns of seven; the group (SKITM3) and the unit (SKITM11) are combo boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        FIELDSBUILD(New String() {"مسلسل", "كود المجموعة", "المجموعة", "كود الصنف", "الصنف", "كمية رصيد حالى", "السعر", "الخصم", "القيمة", "حد الطلب", "وحدة القياس", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}, "RTCTTTTTRTCRRR", 7, 734, 150, 180, 338)
        CType(Me.FIELDS(10), System.Windows.Forms.ComboBox).Items.AddRange(New Object() {"طن", "كيلو جرام", "متر", "قطعة", "دستة", "كرتونة", "برميل", "صفيحة", "جرام", "طرد"})
        BUTTONSBUILD(200, 176, 198, 236, 440, 892)
        '
        'frmStocks2
        '
        Me.Name = "frmStocks2"
        Me.Text = "الاصناف"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
