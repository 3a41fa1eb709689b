Imports Xunit

''' <summary>The sign-in screens of both programs against their USERS tables.</summary>
Public Class SignInTests
    <Fact>
    Public Sub MohasebA_SignIn_SetsRightsAndOpensMain()
        Dim f As New MohasebA.frmLOGIN
        f.Show()
        f.TEXT1.Text = "admin" : f.TEXT2.Text = "admin"
        f.OKBUTTON.PerformClick()
        ' The And of the two Module1 values must be true, so sign-in has to set both rights.
        Assert.True(MohasebA.Module1.mnu8 And MohasebA.Module1.BUTTONREVIEWER)
        ' Single() fails unless exactly one frmMain opened, and disposing it drops it from
        ' Application.OpenForms before later tests look there.
        Dim main = Application.OpenForms.OfType(Of MohasebA.frmMain).Single()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub MohasebA_WrongPassword_IsRefused()
        Dim f As New MohasebA.frmLOGIN
        f.Show()
        f.TEXT1.Text = "admin" : f.TEXT2.Text = "wrong"
        ' A wrong password must yield exactly this one message and leave no frmMain open.
        Dim shown = Screens.Messages(Sub() f.OKBUTTON.PerformClick())
        Assert.Equal({"اسم المستخدم او كلمة المرور غير صحيحة"}, shown)
        Assert.Empty(Application.OpenForms.OfType(Of MohasebA.frmMain))
        f.Close()
    End Sub

    <Fact>
    Public Sub MohasebS_SignIn_SetsRightsAndOpensMain()
        Dim f As New MohasebS.frmLogin
        f.Show()
        f.TEXT1.Text = "admin" : f.TEXT2.Text = "admin"
        ' Screens.Messages closes any message box and records it, so an empty list shows this
        ' sign-in shows none.
        Dim shown = Screens.Messages(Sub() f.OKBUTTON.PerformClick())
        Assert.Empty(shown)
        Assert.True(MohasebS.Module1.M2 And MohasebS.Module1.BUTTON4)
        Dim main = Application.OpenForms.OfType(Of MohasebS.frmMain).Single()
        Assert.True(main.MAIN8.Enabled)
        main.Dispose()
    End Sub
End Class
