<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column CMS(i + 1), each with its caption to the right.
    ''' </summary>
    Friend FIELDS(9) As System.Windows.Forms.TextBox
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CAPTIONS() As String = {"مسلسل", "العميل", "العنوان", "المسئول", "الوظيفة", "التليفون", "الفاكس", "الموبايل", "البريد الالكترونى", "رصيد العميل"}
        Dim LBL As System.Windows.Forms.Label
        Dim i As Integer
        Me.SuspendLayout()
        For i = 0 To CAPTIONS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.Location = New System.Drawing.Point(504, 8 + 26 * i)
            LBL.Size = New System.Drawing.Size(130, 26)
            LBL.Text = CAPTIONS(i)
            Me.FIELDS(i) = New System.Windows.Forms.TextBox
            Me.FIELDS(i).Location = New System.Drawing.Point(248, 8 + 26 * i)
            Me.FIELDS(i).Size = New System.Drawing.Size(256, 26)
            Me.FIELDS(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        Me.FIELDS(0).ReadOnly = True
        Me.FIELDS(9).ReadOnly = True
        '
        'LISTBOX
        '
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Size = New System.Drawing.Size(224, 251)
        Me.Controls.Add(Me.LISTBOX)
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 282)
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.FIRSTBUTTON = NEWBUTTON("> |", 304, 282, 40)
        Me.PREVIOUSBUTTON = NEWBUTTON("> ", 264, 282, 40)
        Me.NEXTBUTTON = NEWBUTTON(" <", 48, 282, 40)
        Me.LASTBUTTON = NEWBUTTON("| <", 8, 282, 40)
        Me.ADDBUTTON = NEWBUTTON("اضافة", 368, 320, 72)
        Me.SAVEBUTTON = NEWBUTTON("حفظ ", 296, 320, 72)
        Me.EDITBUTTON = NEWBUTTON("تعديل", 224, 320, 72)
        Me.BUTTONCANCEL = NEWBUTTON("الغاء", 152, 320, 72)
        Me.DELETEBUTTON = NEWBUTTON("حذف", 80, 320, 72)
        '
        'frmCustomers1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(642, 362)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmCustomers1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات العملاء"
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
