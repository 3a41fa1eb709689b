Imports System.Data.Common
''' <summary>
''' The sign-in screen of both programs: USERS, the program's adapter over its USERS table for the
''' name and password typed, finds the user; a wrong name or password is refused, and the row found
''' goes to SIGNIN, which sets the program's rights and opens its frmMain.
''' </summary>
Public MustInherit Class SIGNINSCREEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so a derived screen can read the typed name and password.
    ''' </summary>
    Public WithEvents TEXT1 As System.Windows.Forms.TextBox
    Public WithEvents TEXT2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents OKBUTTON As System.Windows.Forms.Button
    Public WithEvents EXITBUTTON As System.Windows.Forms.Button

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
        Me.Name = Me.GetType().Name
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Only the first row it returns is used, and an empty result means the sign-in is refused.
    ''' </summary>
    Protected MustOverride Function USERS() As DbDataAdapter

    Protected MustOverride Sub SIGNIN(ByVal USER As DataRow)

    Private Sub OKBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBUTTON.Click
        Dim dsUsers As New DataSet
        ' A SqlException is an ExternalException, so a database failure shows its message and
        ' leaves the screen open; other exceptions are not caught here.
        Try
            USERS().Fill(dsUsers, "USERS")
        Catch ex As System.Runtime.InteropServices.ExternalException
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
        ' SIGNIN runs before Close, so the program's rights are set and its main form opened
        ' before this screen goes.
        SIGNIN(dsUsers.Tables("USERS").Rows(0))
        Me.Close()
    End Sub

    Private Sub EXITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITBUTTON.Click
        Me.Close()
    End Sub
End Class
