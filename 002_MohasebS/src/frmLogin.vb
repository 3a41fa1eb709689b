Imports System.Data.SqlClient
''' <summary>
''' The sign-in screen: the name and password are checked against USERS (USR2, USR3); the user's
''' rights USR5 to USR12 (frmUsers' menu boxes: file, sales, purchases, cash, general accounts,
''' assets, stocks, employees) set the menus M1 to M8 (MAIN1 file, MAIN2 stocks, MAIN3 sales, …)
''' and USR13 to USR16 the buttons BUTTON1 to BUTTON4, then frmMain opens.
''' </summary>
Public Class frmLogin
    Inherits SIGNINSCREEN

    Protected Overrides Function USERS() As System.Data.Common.DbDataAdapter
        Dim cnUsers As New SqlConnection(constring)
        Dim daUsers As New SqlDataAdapter("SELECT * FROM USERS WHERE USR2 = @USR2 AND USR3 = @USR3", cnUsers)
        daUsers.SelectCommand.Parameters.AddWithValue("@USR2", TEXT1.Text.Trim)
        daUsers.SelectCommand.Parameters.AddWithValue("@USR3", TEXT2.Text.Trim)
        Return daUsers
    End Function

    Protected Overrides Sub SIGNIN(ByVal USER As DataRow)
        With USER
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
    End Sub
End Class
