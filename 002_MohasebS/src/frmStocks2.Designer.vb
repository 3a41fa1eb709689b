<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStocks2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record's boxes, FIELDS(i) for column SKITM(i + 1), each with its caption to the right, in
    ''' two columns of seven; the group (SKITM3) and the unit (SKITM11) are combo boxes.
    ''' </summary>
    Friend FIELDS(13) As System.Windows.Forms.Control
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
        Dim CAPTIONS() As String = {"مسلسل", "كود المجموعة", "المجموعة", "كود الصنف", "الصنف", "كمية رصيد حالى", "السعر", "الخصم", "القيمة", "حد الطلب", "وحدة القياس", "اسم المستخدم", "اسم المراجع", "تاريخ المراجعة"}
        Dim LBL As System.Windows.Forms.Label
        Dim BOX As System.Windows.Forms.TextBox
        Dim i As Integer
        Me.SuspendLayout()
        For i = 0 To CAPTIONS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.Location = New System.Drawing.Point(734 - 338 * (i \ 7), 8 + 26 * (i Mod 7))
            LBL.Size = New System.Drawing.Size(150, 26)
            LBL.Text = CAPTIONS(i)
            If i = 2 Or i = 10 Then
                Me.FIELDS(i) = New System.Windows.Forms.ComboBox
            Else
                BOX = New System.Windows.Forms.TextBox
                BOX.ReadOnly = (i = 0 Or i = 8 Or i >= 11)
                BOX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                Me.FIELDS(i) = BOX
            End If
            Me.FIELDS(i).Location = New System.Drawing.Point(554 - 338 * (i \ 7), 8 + 26 * (i Mod 7))
            Me.FIELDS(i).Size = New System.Drawing.Size(180, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
        CType(Me.FIELDS(10), System.Windows.Forms.ComboBox).Items.AddRange(New Object() {"طن", "كيلو جرام", "متر", "قطعة", "دستة", "كرتونة", "برميل", "صفيحة", "جرام", "طرد"})
        '
        'LISTBOX
        '
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Size = New System.Drawing.Size(200, 176)
        Me.Controls.Add(Me.LISTBOX)
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, 198)
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.FIRSTBUTTON = NEWBUTTON("> |", 304, 198, 40)
        Me.PREVIOUSBUTTON = NEWBUTTON("> ", 264, 198, 40)
        Me.NEXTBUTTON = NEWBUTTON(" <", 48, 198, 40)
        Me.LASTBUTTON = NEWBUTTON("| <", 8, 198, 40)
        Me.ADDBUTTON = NEWBUTTON("اضافة", 440, 236, 72)
        Me.SAVEBUTTON = NEWBUTTON("حفظ ", 368, 236, 72)
        Me.EDITBUTTON = NEWBUTTON("تعديل", 296, 236, 72)
        Me.BUTTONCANCEL = NEWBUTTON("الغاء", 224, 236, 72)
        Me.DELETEBUTTON = NEWBUTTON("حذف", 152, 236, 72)
        Me.REVIEWERBUTTON = NEWBUTTON("المراجع", 80, 236, 72)
        '
        'frmStocks2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(892, 278)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmStocks2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الاصناف"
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
