' Lets the user view and change application settings stored as strings under the registry key held
' in mykey, which this form uses but does not open. Loading fills each combo box from its stored
' value or a default. The apply button writes the choices back and hides the form, and the song
' button stores a picked file path. The start-with-Windows choice also adds or removes a value
' under the current user's Run key.
Imports Microsoft.Win32

Public Class frmOptions

    'declare for run application on start up windows 
    Dim Startup As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAPPLY.Click
        ' With On Error Resume Next, any failing registry call is skipped and the following
        ' settings are still written.
        On Error Resume Next
        ' Only the exact texts YES and NO change anything; any other text leaves both the Run
        ' entry and the UP setting as they were.
        If ComboBox1.Text = "YES" Then
            key = Registry.CurrentUser.OpenSubKey(Startup, True)
            ' Stores the running executable's full path under the name CUSTOMS in
            ' HKEY_CURRENT_USER's Run key, so Windows starts this program at the user's logon.
            key.SetValue("CUSTOMS", Application.ExecutablePath)
            key.Close()
            mykey.SetValue("UP", "YES")
        ElseIf ComboBox1.Text = "NO" Then
            key = Registry.CurrentUser.OpenSubKey(Startup, True)
            key.DeleteValue("CUSTOMS")
            key.Close()
            mykey.SetValue("UP", "NO")
        End If
        If ComboBox2.Text = "YES" Then
            mykey.SetValue("BACKUP", "YES")
        ElseIf ComboBox2.Text = "NO" Then
            mykey.SetValue("BACKUP", "NO")
        End If
        If ComboBox3.Text = "YES" Then
            mykey.SetValue("BACKUPTIME", "YES")
            ' The backup-time choice is saved only when enabled; with NO, BACKUPCOMBO keeps its
            ' earlier value.
            mykey.SetValue("BACKUPCOMBO", ComboBox6.Text)
        ElseIf ComboBox3.Text = "NO" Then
            mykey.SetValue("BACKUPTIME", "NO")
        End If
        If ComboBox4.Text = "YES" Then
            mykey.SetValue("NEWEVENTS", "YES")
        ElseIf ComboBox4.Text = "NO" Then
            mykey.SetValue("NEWEVENTS", "NO")
        End If
        If ComboBox5.Text = "ARABIC" Then
            mykey.SetValue("LANGUAGE", "ARABIC")
        ElseIf ComboBox5.Text = "ENGLISH" Then
            mykey.SetValue("LANGUAGE", "ENGLISH")

        End If
        If ComboBox7.Text = "YES" Then
            mykey.SetValue("PLAY", "YES")
        ElseIf ComboBox7.Text = "NO" Then
            mykey.SetValue("PLAY", "NO")
        End If
        If ComboBox8.Text = "YES" Then
            mykey.SetValue("VIEW", "YES")
        ElseIf ComboBox8.Text = "NO" Then
            mykey.SetValue("VIEW", "NO")
        End If
        Me.Hide()
    End Sub

    Private Sub frmJawal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Label10.Text = Format(Date.Now, "dd-MM-yyyy")
        Label11.Text = MydateWord(DateTime.Now)
        ' Each setting falls back to its default when absent, so on first use every YES/NO box
        ' shows NO and the language shows ARABIC.
        ComboBox1.Text = mykey.GetValue("UP", "NO")
        ComboBox2.Text = mykey.GetValue("BACKUP", "NO")
        ComboBox3.Text = mykey.GetValue("BACKUPTIME", "NO")
        ComboBox4.Text = mykey.GetValue("NEWEVENTS", "NO")
        ComboBox5.Text = mykey.GetValue("LANGUAGE", "ARABIC")
        ComboBox6.Text = mykey.GetValue("BACKUPCOMBO", "0")
        ComboBox7.Text = mykey.GetValue("PLAY", "NO")
        ComboBox8.Text = mykey.GetValue("VIEW", "NO")

        ' Shows the stored media path, or None when no file has been chosen.
        Label8.Text = mykey.GetValue("SONG", "None")
    End Sub

    Private Sub CMDPATHSONG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDPATHSONG.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "Mpeg Files (*.mp2;*.mp3;*.mp4;*.mpeg;*.mpg;*.dat)|*.mp2;*.mp3;*.mp4;*.mpeg;*.mpg;*.dat|Wave Files (*.wav)| *.wav|RealMedia(*.rm;*.ram)|*.rm;*.ram|Windows Media(*.avi;*.asf;*.wmf)|*.avi;*.asf;*.wmf|FLASHFILES (*.SWF)|*.SWF|Image Files (*.bmp) | *.bmp|JPEG Files (*.jpg)|*.jpg|Acrobat Reader Files|*.pdf|All Files(*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName as it was, so it is empty only when no file has been
        ' picked yet; then nothing is stored.
        If OpenFileDialog1.FileName = "" Then Exit Sub
        If Len(OpenFileDialog1.FileName) > 0 Then
            mykey.SetValue("SONG", OpenFileDialog1.FileName)
            Label8.Text = OpenFileDialog1.FileName
        Else
            mykey.SetValue("SONG", "None")

        End If

    End Sub

End Class
