' Handles part of the main window's menu, context-menu and toolbar clicks. Four menu items open
' other forms or change the session, and every context-menu item passes its click straight to the
' main-menu handler with the matching number, so each action's logic sits in one handler. Two
' toolbar buttons start the Windows shutdown command. Every handler begins with On Error Resume
' Next, so a failing statement is skipped and the handler carries on instead of raising an error
' to the user.
Imports System.Data.OleDb
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click creates a new frmEmployees5 and shows it modelessly, so repeated clicks open
    ''' several independent windows.
    ''' </summary>
    Private Sub MENU1035_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MENU1035.Click
        On Error Resume Next
        Dim frm5 As New frmEmployees5
        frm5.Show()
    End Sub

    ''' <summary>
    ''' Clears the shared flags, then swaps which of MENU1036 and MENU1037 can be clicked, so the
    ''' two items alternate and only one of them is usable at a time.
    ''' </summary>
    Private Sub MENU1036_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MENU1036.Click
        On Error Resume Next
        ' All twelve shared flags, BUTTON1 to BUTTON4 and M1 to M8, are set to False before
        ' SHOWMENU runs, so that call sees every one of them False; setting any of them afterwards
        ' would not be seen by this call.
        BUTTON1 = False
        BUTTON2 = False
        BUTTON3 = False
        BUTTON4 = False
        M1 = False
        M2 = False
        M3 = False
        M4 = False
        M5 = False
        M6 = False
        M7 = False
        M8 = False
        ' Called only after every flag above is cleared and before the menu items are toggled.
        SHOWMENU()
        MENU1036.Enabled = False
        MENU1037.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes this window and opens a fresh login form, the reverse of MENU1036.
    ''' </summary>
    Private Sub MENU1037_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MENU1037.Click
        On Error Resume Next
        ' Dispose does not end the method, so the statements below still run after the form is
        ' released.
        Me.Dispose()
        ' The local variable has the same name as the class it creates; the New expression still
        ' means the class, so a new login window is built here.
        Dim frmLogin As New frmLogin
        frmLogin.Show()
        MENU1036.Enabled = True
        MENU1037.Enabled = False
    End Sub

    ''' <summary>
    ''' Like MENU1035, each click shows a new options form without waiting for it to close.
    ''' </summary>
    Private Sub MENU1038_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MENU1038.Click
        On Error Resume Next
        Dim frmOptions As New frmOptions
        frmOptions.Show()

    End Sub

    ''' <summary>
    ''' This and the handlers below share one pattern: the context-menu item passes its own sender
    ''' and e to the main-menu handler with the same number, here 1 to MENU1001. A change to an
    ''' action belongs in the MENU10xx handler, and these wrappers follow it.
    ''' </summary>
    Private Sub CMENNU1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU1.Click
        ' If the called handler raises an error it does not handle itself, this statement drops
        ' it, and the wrapper returns normally.
        On Error Resume Next
        MENU1001_Click(sender, e)

    End Sub

    Private Sub CMENNU2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU2.Click
        On Error Resume Next
        MENU1002_Click(sender, e)

    End Sub

    Private Sub CMENNU3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU3.Click
        On Error Resume Next
        MENU1003_Click(sender, e)

    End Sub

    Private Sub CMENNU4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU4.Click
        On Error Resume Next
        MENU1004_Click(sender, e)

    End Sub

    Private Sub CMENNU5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU5.Click
        On Error Resume Next
        MENU1005_Click(sender, e)

    End Sub

    Private Sub CMENNU6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU6.Click
        On Error Resume Next
        MENU1006_Click(sender, e)

    End Sub

    Private Sub CMENNU7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENNU7.Click
        On Error Resume Next
        MENU1007_Click(sender, e)

    End Sub

    ''' <summary>
    ''' From here on the context-menu items are named CMENU rather than CMENNU. The numbering still
    ''' maps one to one, here 8 to MENU1008.
    ''' </summary>
    Private Sub CMENU8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU8.Click
        On Error Resume Next
        MENU1008_Click(sender, e)

    End Sub

    Private Sub CMENU9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU9.Click
        On Error Resume Next
        MENU1009_Click(sender, e)

    End Sub

    Private Sub CMENU10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU10.Click
        On Error Resume Next
        MENU1010_Click(sender, e)

    End Sub

    Private Sub CMENU11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU11.Click
        On Error Resume Next
        MENU1011_Click(sender, e)

    End Sub

    Private Sub CMENU12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU12.Click
        On Error Resume Next
        MENU1012_Click(sender, e)

    End Sub

    Private Sub CMENU13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU13.Click
        On Error Resume Next
        MENU1013_Click(sender, e)

    End Sub

    Private Sub CMENU14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU14.Click
        On Error Resume Next
        MENU1014_Click(sender, e)

    End Sub

    Private Sub CMENU15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU15.Click
        On Error Resume Next
        MENU1015_Click(sender, e)

    End Sub
    Private Sub CMENU16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU16.Click
        On Error Resume Next
        MENU1016_Click(sender, e)

    End Sub
    Private Sub CMENU17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU17.Click
        On Error Resume Next
        MENU1017_Click(sender, e)

    End Sub
    Private Sub CMENU18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU18.Click
        On Error Resume Next
        MENU1018_Click(sender, e)

    End Sub

    Private Sub CMENU19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU19.Click
        On Error Resume Next
        MENU1019_Click(sender, e)

    End Sub

    Private Sub CMENU20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU20.Click
        On Error Resume Next
        MENU1020_Click(sender, e)

    End Sub

    Private Sub CMENU21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU21.Click
        On Error Resume Next
        MENU1021_Click(sender, e)

    End Sub

    Private Sub CMENU22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU22.Click
        On Error Resume Next
        MENU1022_Click(sender, e)

    End Sub

    Private Sub CMENU23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU23.Click
        On Error Resume Next
        MENU1023_Click(sender, e)

    End Sub

    Private Sub CMENU24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU24.Click
        On Error Resume Next
        MENU1024_Click(sender, e)

    End Sub

    Private Sub CMENU25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU25.Click
        On Error Resume Next
        MENU1025_Click(sender, e)

    End Sub
    Private Sub CMENU26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU26.Click
        On Error Resume Next
        MENU1026_Click(sender, e)
    End Sub
    Private Sub CMENU27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU27.Click
        On Error Resume Next
        MENU1027_Click(sender, e)
    End Sub

    Private Sub CMENU28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU28.Click
        On Error Resume Next
        MENU1028_Click(sender, e)
    End Sub

    Private Sub CMENU29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU29.Click
        On Error Resume Next
        MENU1029_Click(sender, e)
    End Sub

    Private Sub CMENU30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU30.Click
        On Error Resume Next
        MENU1030_Click(sender, e)
    End Sub

    Private Sub CMENU31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU31.Click
        On Error Resume Next
        MENU1031_Click(sender, e)
    End Sub

    Private Sub CMENU32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU32.Click
        On Error Resume Next
        MENU1032_Click(sender, e)
    End Sub

    Private Sub CMENU33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU33.Click
        On Error Resume Next
        MENU1033_Click(sender, e)
    End Sub

    Private Sub CMENU34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU34.Click
        On Error Resume Next
        MENU1034_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This wrapper alone declares sender as Object rather than System.Object. The two are the same
    ''' type, so the call below matches MENU1035's signature.
    ''' </summary>
    Private Sub CMENU35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMENU35.Click
        On Error Resume Next
        MENU1035_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Forwarding to MENU1036 also brings along its flag clearing and menu toggling, so the context
    ''' menu and main menu change the same state.
    ''' </summary>
    Private Sub CMENU36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU36.Click
        On Error Resume Next
        MENU1036_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Forwarding here disposes this form, which also owns the context menu that raised the click.
    ''' </summary>
    Private Sub CMENU37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU37.Click
        On Error Resume Next
        MENU1037_Click(sender, e)
    End Sub

    Private Sub CMENU38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU38.Click
        On Error Resume Next
        MENU1038_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts an immediate forced shutdown of the computer: -s shuts down, -f closes running
    ''' programs without asking, and -t 0 sets a zero-second delay.
    ''' </summary>
    Private Sub TBUTTON6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON6.Click
        On Error Resume Next
        ' Shell starts the process without waiting for it, so this handler returns at once. If the
        ' command cannot start, the error is dropped and nothing else happens.
        Shell("Shutdown -s -f -t 0", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' Same as TBUTTON6 but passes -r, so the computer restarts rather than powering off. It still
    ''' forces programs closed with no delay.
    ''' </summary>
    Private Sub TBUTTON7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON7.Click
        On Error Resume Next
        ' The command line differs from TBUTTON6 only in its first switch, so a change to the
        ' force or delay options should be made in both handlers.
        Shell("Shutdown -r -f -t 0", AppWinStyle.MinimizedFocus)
    End Sub

End Class
