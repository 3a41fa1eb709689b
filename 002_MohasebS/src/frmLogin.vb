Imports System.Data.SqlClient
''' <summary>
''' The sign-in screen: the name and password are checked against USERS (USR2, USR3); the user's
''' rights USR5 to USR12 (frmUsers' menu boxes: file, sales, purchases, cash, general accounts,
''' assets, stocks, employees) set the menus M1 to M8 (MAIN1 file, MAIN2 stocks, MAIN3 sales, …)
''' and USR13 to USR16 the buttons BUTTON1 to BUTTON4, then frmMain opens.
''' </summary>
Public Class frmLogin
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
        Me.Name = "frmLogin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub OKBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBUTTON.Click
        Dim cnUsers As New SqlConnection(constring)
        Dim daUsers As New SqlDataAdapter("SELECT * FROM USERS WHERE USR2 = @USR2 AND USR3 = @USR3", cnUsers)
        Dim dsUsers As New DataSet
        daUsers.SelectCommand.Parameters.AddWithValue("@USR2", TEXT1.Text.Trim)
        daUsers.SelectCommand.Parameters.AddWithValue("@USR3", TEXT2.Text.Trim)
        Try
            daUsers.Fill(dsUsers, "USERS")
        Catch ex As SqlException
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
            USERNAME = .Item("USR2").ToString()
            PASSWORD = .Item("USR3").ToString()
            M1 = CInt(.Item("USR5")) <> 0
            M2 = CInt(.Item("USR11")) <> 0
            M3 = CInt(.Item("USR6")) <> 0
            M4 = CInt(.Item("USR7")) <> 0
            M5 = CInt(.Item("USR8")) <> 0
            M6 = CInt(.Item("USR9")) <> 0
            M7 = CInt(.Item("USR10")) <> 0
            M8 = CInt(.Item("USR12")) <> 0
            BUTTON1 = CInt(.Item("USR13")) <> 0
            BUTTON2 = CInt(.Item("USR14")) <> 0
            BUTTON3 = CInt(.Item("USR15")) <> 0
            BUTTON4 = CInt(.Item("USR16")) <> 0
            ' The MohasebA screens that the menus open read the user and their buttons' rights from
            ' MohasebA.
            MohasebA.Module1.USERNAME = USERNAME
            MohasebA.Module1.BUTTONADD = BUTTON1
            MohasebA.Module1.BUTTONEDIT = BUTTON2
            MohasebA.Module1.BUTTONDELETE = BUTTON3
            MohasebA.Module1.BUTTONREVIEWER = BUTTON4
        End With
        Dim frm As New frmMain
        frm.Show()
        Me.Close()
    End Sub

    Private Sub EXITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITBUTTON.Click
        Me.Close()
    End Sub
End Class
