Namespace My
    ''' <summary>
    ''' The start of MohasebS: the sign-in screen opens first and leads to frmMain; the program ends
    ''' when its last window closes.
    ''' </summary>
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.MohasebS.frmLogin
        End Sub
    End Class
End Namespace
