Imports System.Data.OleDb
''' <summary>
''' The sign-in screen: the name and password are checked against USERS (MOHASEBUSERNAME,
''' MOHASEBPASSWORD); the user's rights MOHASEBMENU1 to MOHASEBMENU8 set the menus mnu1 to mnu8
''' and MOHASEBADD, EDIT, DELETE and REVIEWER the screens' buttons, then frmMain opens.
''' </summary>
Public Class frmLOGIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKBUTTON As System.Windows.Forms.Button
    Friend WithEvents EXITBUTTON As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.OKBUTTON = New System.Windows.Forms.Button
        Me.EXITBUTTON = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(200, 20)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "اسم المستخدم"
        Me.TEXT1.Location = New System.Drawing.Point(20, 20)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(170, 20)
        Me.Label2.Location = New System.Drawing.Point(200, 50)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "كلمة المرور"
        Me.TEXT2.Location = New System.Drawing.Point(20, 50)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TEXT2.Size = New System.Drawing.Size(170, 20)
        Me.OKBUTTON.Location = New System.Drawing.Point(200, 85)
        Me.OKBUTTON.Name = "OKBUTTON"
        Me.OKBUTTON.Size = New System.Drawing.Size(90, 28)
        Me.OKBUTTON.Text = "دخول"
        Me.EXITBUTTON.Location = New System.Drawing.Point(100, 85)
        Me.EXITBUTTON.Name = "EXITBUTTON"
        Me.EXITBUTTON.Size = New System.Drawing.Size(90, 28)
        Me.EXITBUTTON.Text = "خروج"
        Me.AcceptButton = Me.OKBUTTON
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TEXT1, Me.Label2, Me.TEXT2, Me.OKBUTTON, Me.EXITBUTTON})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmLOGIN"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub OKBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBUTTON.Click
        Dim cnUsers As New OleDbConnection(constring)
        Dim daUsers As New OleDbDataAdapter("SELECT * FROM USERS WHERE MOHASEBUSERNAME = ? AND MOHASEBPASSWORD = ?", cnUsers)
        Dim dsUsers As New DataSet
        daUsers.SelectCommand.Parameters.AddWithValue("MOHASEBUSERNAME", TEXT1.Text.Trim)
        daUsers.SelectCommand.Parameters.AddWithValue("MOHASEBPASSWORD", TEXT2.Text.Trim)
        Try
            daUsers.Fill(dsUsers, "USERS")
        Catch ex As OleDbException
            MessageBox.Show(ex.Message, "تسجيل الدخول", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            Exit Sub
        End Try
        If dsUsers.Tables("USERS").Rows.Count = 0 Then
            MessageBox.Show("اسم المستخدم او كلمة المرور غير صحيحة", "تسجيل الدخول", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            Exit Sub
        End If
        With dsUsers.Tables("USERS").Rows(0)
            USERNAME = .Item("MOHASEBUSERNAME").ToString()
            mnu1 = CBool(.Item("MOHASEBMENU1"))
            mnu2 = CBool(.Item("MOHASEBMENU2"))
            mnu3 = CBool(.Item("MOHASEBMENU3"))
            mnu4 = CBool(.Item("MOHASEBMENU4"))
            mnu5 = CBool(.Item("MOHASEBMENU5"))
            mnu6 = CBool(.Item("MOHASEBMENU6"))
            mnu7 = CBool(.Item("MOHASEBMENU7"))
            mnu8 = CBool(.Item("MOHASEBMENU8"))
            BUTTONADD = CBool(.Item("MOHASEBADD"))
            BUTTONEDIT = CBool(.Item("MOHASEBEDIT"))
            BUTTONDELETE = CBool(.Item("MOHASEBDELETE"))
            BUTTONREVIEWER = CBool(.Item("MOHASEBREVIEWER"))
            ' The MohasebS screens that the menus open read their buttons' rights from MohasebS.
            MohasebS.Module1.BUTTON1 = BUTTONADD
            MohasebS.Module1.BUTTON2 = BUTTONEDIT
            MohasebS.Module1.BUTTON3 = BUTTONDELETE
            MohasebS.Module1.BUTTON4 = BUTTONREVIEWER
        End With
        Dim frm As New frmMain
        frm.Show()
        Me.Close()
    End Sub

    Private Sub EXITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITBUTTON.Click
        Me.Close()
    End Sub
End Class
