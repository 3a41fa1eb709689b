''' <summary>
''' The program's shared state: the connection to MOHASEB.mdb, read from the settings, and the
''' signed-in user's name and rights, which frmLOGIN sets from USERS. mnu1 to mnu8 enable the main
''' menus; BUTTONADD, BUTTONEDIT, BUTTONDELETE and BUTTONREVIEWER the screens' buttons.
''' </summary>
Module Module1
    Public constring As String = Global.My.Settings.MOHASEBConnectionString
    Public USERNAME As String

    Public mnu1 As Boolean
    Public mnu2 As Boolean
    Public mnu3 As Boolean
    Public mnu4 As Boolean
    Public mnu5 As Boolean
    Public mnu6 As Boolean
    Public mnu7 As Boolean
    Public mnu8 As Boolean

    Public BUTTONADD As Boolean
    Public BUTTONEDIT As Boolean
    Public BUTTONDELETE As Boolean
    Public BUTTONREVIEWER As Boolean
End Module
