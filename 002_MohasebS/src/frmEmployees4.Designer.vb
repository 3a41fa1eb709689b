<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployees4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column SAL(i + 1), each with its caption to the right, in
    ''' three columns of nine; the employee (SAL2) and the month (SAL3) are combo boxes, the computed
    ''' amounts read only.
    ''' </summary>
    Friend FIELDS(26) As System.Windows.Forms.Control
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents FIRSTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents PREVIOUSBUTTON As PinkieControls.ButtonXP
    Friend WithEvents NEXTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents LASTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents ADDBUTTON As PinkieControls.ButtonXP
    Friend WithEvents SAVEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents EDITBUTTON As PinkieControls.ButtonXP
    Friend WithEvents BUTTONCANCEL As PinkieControls.ButtonXP
    Friend WithEvents DELETEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CAPTIONS() As String = {"مسلسل", "الموظف", "الشهر", "المرتب الاساسى", "نسبة العلاوة", "قيمة العلاوة", "نسبة الحافز", "قيمة الحافز", "ساعات الاضافى", "قيمة الاضافى", "مكافأة", "بدل طبيعة عمل", "بدل نقل", "بدل سكن", "اضافات آخرى", "الاجر المتغير", "التأمينات", "ضريبة كسب عمل", "سلفة", "خصومات الجزاءات", "خصومات الغياب", "خصومات التاخير", "خصومات آخرى", "صافى المرتب", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}
        Dim LBL As System.Windows.Forms.Label
        Dim BOX As System.Windows.Forms.TextBox
        Dim i As Integer
        Me.SuspendLayout()
        For i = 0 To CAPTIONS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.Location = New System.Drawing.Point(836 - 256 * (i \ 9), 8 + 26 * (i Mod 9))
            LBL.Size = New System.Drawing.Size(120, 26)
            LBL.Text = CAPTIONS(i)
            If i = 1 Or i = 2 Then
                Me.FIELDS(i) = New System.Windows.Forms.ComboBox
            Else
                BOX = New System.Windows.Forms.TextBox
                BOX.ReadOnly = (i = 0 Or i = 5 Or i = 7 Or i = 9 Or i = 15 Or i = 16 Or i >= 23)
                BOX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                Me.FIELDS(i) = BOX
            End If
            Me.FIELDS(i).Location = New System.Drawing.Point(706 - 256 * (i \ 9), 8 + 26 * (i Mod 9))
            Me.FIELDS(i).Size = New System.Drawing.Size(130, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        CType(Me.FIELDS(2), System.Windows.Forms.ComboBox).Items.AddRange(New Object() {"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونية", "يوليو", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"})
        '
        'LISTBOX
        '
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Size = New System.Drawing.Size(180, 232)
        Me.Controls.Add(Me.LISTBOX)
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 248)
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.FIRSTBUTTON = NEWBUTTON("> |", 304, 248, 40)
        Me.PREVIOUSBUTTON = NEWBUTTON("> ", 264, 248, 40)
        Me.NEXTBUTTON = NEWBUTTON(" <", 48, 248, 40)
        Me.LASTBUTTON = NEWBUTTON("| <", 8, 248, 40)
        Me.ADDBUTTON = NEWBUTTON("اضافة", 440, 286, 72)
        Me.SAVEBUTTON = NEWBUTTON("حفظ ", 368, 286, 72)
        Me.EDITBUTTON = NEWBUTTON("تعديل", 296, 286, 72)
        Me.BUTTONCANCEL = NEWBUTTON("الغاء", 224, 286, 72)
        Me.DELETEBUTTON = NEWBUTTON("حذف", 152, 286, 72)
        Me.REVIEWERBUTTON = NEWBUTTON("المراجع", 80, 286, 72)
        '
        'frmEmployees4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(964, 328)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmEmployees4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المرتبات"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' A flat button at (X, Y), W wide, added to the form. Left to right, so the arrows of the
    ''' navigation buttons are not mirrored.
    ''' </summary>
    Private Function NEWBUTTON(ByVal TXT As String, ByVal X As Integer, ByVal Y As Integer, ByVal W As Integer) As PinkieControls.ButtonXP
        NEWBUTTON = New PinkieControls.ButtonXP
        NEWBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        NEWBUTTON.Location = New System.Drawing.Point(X, Y)
        NEWBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        NEWBUTTON.Size = New System.Drawing.Size(W, 32)
        NEWBUTTON.Text = TXT
        Me.Controls.Add(NEWBUTTON)
    End Function
End Class
