Imports System.Data.OleDb
''' <summary>
''' The sign-in screen: the name and password are checked against USERS (MOHASEBUSERNAME,
''' MOHASEBPASSWORD); the user's rights MOHASEBMENU1 to MOHASEBMENU8 set the menus mnu1 to mnu8
''' and MOHASEBADD, EDIT, DELETE and REVIEWER the screens' buttons, then frmMain opens.
''' </summary>
Public Class frmLOGIN
    Inherits MohasebS.SIGNINSCREEN

    Protected Overrides Function USERS() As System.Data.Common.DbDataAdapter
        Dim cnUsers As New OleDbConnection(constring)
        Dim daUsers As New OleDbDataAdapter("SELECT * FROM USERS WHERE MOHASEBUSERNAME = ? AND MOHASEBPASSWORD = ?", cnUsers)
        daUsers.SelectCommand.Parameters.AddWithValue("MOHASEBUSERNAME", TEXT1.Text.Trim)
        daUsers.SelectCommand.Parameters.AddWithValue("MOHASEBPASSWORD", TEXT2.Text.Trim)
        Return daUsers
    End Function

    Protected Overrides Sub SIGNIN(ByVal USER As DataRow)
        With USER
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
            ' The MohasebS screens that the menus open read their user and buttons' rights from MohasebS.
            MohasebS.Module1.USERNAME = USERNAME
            MohasebS.Module1.BUTTON1 = BUTTONADD
            MohasebS.Module1.BUTTON2 = BUTTONEDIT
            MohasebS.Module1.BUTTON3 = BUTTONDELETE
            MohasebS.Module1.BUTTON4 = BUTTONREVIEWER
        End With
        Dim frm As New frmMain
        frm.Show()
    End Sub
End Class
