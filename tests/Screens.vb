''' <summary>
''' Runs a screen's action as a user would, answering the dialogs it shows; the message boxes'
''' texts are kept, so the code's own messages can be checked.
''' </summary>
Module Screens
    ''' <summary>Every message box is closed, as with its close box.</summary>
    Public Function Messages(ByVal action As Action) As List(Of String)
        Return Answered(DialogResult.Cancel, action)
    End Function

    ''' <summary>
    ''' Each message box is answered with answer, an input box with typed, a file dialog with OK (its
    ''' file name set before).
    ''' </summary>
    Public Function Answered(ByVal answer As DialogResult, ByVal action As Action, Optional ByVal typed As String = "") As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Visible).ToList()
                                       Select Case f.GetType().Name
                                           Case "MessageBoxForm"
                                               shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                               f.DialogResult = answer
                                           Case "DialogForm"
                                               f.AcceptButton.PerformClick()
                                           Case "Form"
                                               f.Controls.OfType(Of TextBox).Single().Text = typed
                                               f.DialogResult = DialogResult.OK
                                       End Select
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return shown
    End Function

    ''' <summary>
    ''' Signs in through a program's sign-in screen and returns the frmMain it opens, once its clock has
    ''' set the program's culture (ar-EG) on its first tick.
    ''' </summary>
    Public Function SignIn(Of TMain As Form)(ByVal login As MohasebS.SIGNINSCREEN, ByVal user As String, ByVal password As String) As TMain
        login.Show()
        login.TEXT1.Text = user : login.TEXT2.Text = password
        login.OKBUTTON.PerformClick()
        Dim until = Now.AddSeconds(3)
        While Threading.Thread.CurrentThread.CurrentCulture.Name <> "ar-EG" AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Application.OpenForms.OfType(Of TMain).Single()
    End Function

    ''' <summary>A name no earlier run has used.</summary>
    Public Function Unique(ByVal prefix As String) As String
        Return prefix & Now.Ticks.ToString().Substring(8)
    End Function
End Module
