' Holds the main window's menu handlers, each opening a data-entry, search-and-print or utility
' window, or launching the system calculator. Every item under a second (mnu2) or third (mnu3)
' menu forwards its sender and arguments to the matching primary handler, so each action has one
' body. The load handler runs SHOWMENU, which sets each menu group's Enabled state from the flags
' mnu1 to mnu8 and then applies mnu1 to every mnu3 item. Each handler starts with On Error Resume
' Next, so any failure skips that statement and the rest of the handler still runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports MohasebA.CDate.tarikh

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Delegates to mnuSALARIES_Click; the primary handler ignores sender, so passing this item's
    ''' sender on is harmless.
    ''' </summary>
    Private Sub mnu2SALARIES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2SALARIES.Click
        ' Any error raised inside the called handler is absorbed by that handler's own On Error
        ' Resume Next before it returns here.
        On Error Resume Next
        mnuSALARIES_Click(sender, e)
    End Sub

    Private Sub mnuTELEPHONEFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTELEPHONEFILE.Click
        On Error Resume Next

        ' A new frmCall1 is built on every click and shown modelessly, so repeated clicks open
        ' several independent copies.
        Dim f As New frmCall1
        f.Show()

    End Sub

    Private Sub mnuCALCULATORFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCALCULATORFILE.Click
        On Error Resume Next

        Dim obj As Double
        ' Shell returns the new process ID, kept here as a Double but never read; style 1 is a
        ' normal window with focus. If CALC cannot be started the error is absorbed and nothing
        ' appears.
        obj = Shell("CALC", 1)

    End Sub

    Private Sub mnuEMPLOYEES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEMPLOYEES.Click
        On Error Resume Next

        ' Like the other primary handlers, this creates a fresh modeless form each time rather
        ' than reusing an open one.
        Dim f As New frmEmployees1
        f.Show()

    End Sub

    Private Sub mnuTELEPHONESEARCHANDPRINTFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTELEPHONESEARCHANDPRINTFILE.Click
        On Error Resume Next


        ' Opens the search-and-print window for the telephone records; mnu3TELEPHONESEARCHANDPRINT
        ' reaches it too.
        Dim f As New frmCall2
        f.Show()


    End Sub

    Private Sub mnuSTOCKSSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSTOCKSSEARCHANDPRINT.Click
        On Error Resume Next

        ' Shared by mnu2STOCKSSEARCHANDPRINT, which forwards here.
        Dim f As New frmStocks3
        f.Show()


    End Sub

    Private Sub mnuSALARIESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSALARIESSEARCHANDPRINT.Click
        On Error Resume Next

        ' Shared by mnu2SALARIESSEARCHANDPRINT, which forwards here.
        Dim f As New frmEmployees5
        f.Show()

    End Sub

    Private Sub mnuEMPLOYEESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEMPLOYEESSEARCHANDPRINT.Click
        On Error Resume Next


        ' Shared by mnu2EMPLOYEESSEARCHANDPRINT, which forwards here.
        Dim f As New frmEmployees2
        f.Show()



    End Sub

    Private Sub mnuBANKSSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBANKSSEARCHANDPRINT.Click
        On Error Resume Next


        ' Shared by mnu2BANKSSEARCHANDPRINT, which forwards here.
        Dim f As New frmBanks2
        f.Show()


    End Sub

    Private Sub mnuCOMPANYFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCOMPANYFILE.Click
        On Error Resume Next

        ' Also reached from mnu3COMPANY, which is enabled only when mnu1 is true.
        Dim f As New frmCompany
        f.Show()

    End Sub

    Private Sub mnuUSERSFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUSERSFILE.Click
        On Error Resume Next

        ' Also reached from mnu3USERSFILE, which is gated by mnu1 like the rest of the third menu.
        Dim f As New frmUsers
        f.Show()

    End Sub


    ''' <summary>
    ''' Pairs each flag with two items, so one flag sets two places at once; for example mnu2 drives
    ''' both MenuItem17 and MenuItem33, and mnu1 drives Menuview.
    ''' </summary>
    Private Sub SHOWMENU()
        On Error Resume Next
        ' Each flag is assigned straight to Enabled, so it must convert to Boolean; if one fails,
        ' that item keeps its previous state and the remaining lines still run.
        Menuview.Enabled = mnu1
        MenuItem17.Enabled = mnu2
        MenuItem30.Enabled = mnu3
        MenuItem35.Enabled = mnu4
        MenuItem26.Enabled = mnu5
        MenuItem70.Enabled = mnu6
        MenuItem72.Enabled = mnu7
        MenuItem75.Enabled = mnu8

        ' Second set of items driven by the same mnu2 to mnu8 flags as above; mnu1 has no entry
        ' here and is applied through mnu3SECURITY instead.
        MenuItem33.Enabled = mnu2
        MenuItem34.Enabled = mnu3
        CONTMenuTELPHONE.Enabled = mnu4
        MenuCend.Enabled = mnu5
        MenuItem93.Enabled = mnu6
        MenuItem97.Enabled = mnu7
        MenuItem99.Enabled = mnu8

        ' Called last, so the third menu is set after both groups above.
        mnu3SECURITY()


    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Menus are set from the flags' values at load time; if the flags change later, SHOWMENU
        ' must run again for the menus to match.
        SHOWMENU()

    End Sub

    Private Sub mnuLOCSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLOCSEARCHANDPRINT.Click
        On Error Resume Next

        ' Opens frmBanks5; mnu2LOCSEARCHANDPRINT forwards here.
        Dim f As New frmBanks5
        f.Show()

    End Sub

    Private Sub mnuPURCHASESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPURCHASESSEARCHANDPRINT.Click
        On Error Resume Next

        ' Opens frmSuppliers2; mnu2PURCHASESSEARCHANDPRINT forwards here.
        Dim f As New frmSuppliers2
        f.Show()

    End Sub

    Private Sub mnuSALESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSALESSEARCHANDPRINT.Click
        On Error Resume Next

        ' Opens frmCustomers5; mnu2SALESSEARCHANDPRINT forwards here.
        Dim f As New frmCustomers5
        f.Show()

    End Sub

    Private Sub mnu2EMPLOYEES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2EMPLOYEES.Click
        On Error Resume Next

        mnuEMPLOYEES_Click(sender, e)

    End Sub

    Private Sub mnuACCOUNTTREE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuACCOUNTTREE.Click
        On Error Resume Next

        ' Opens frmAccounts1; mnu2ACCOUNTTREE forwards here.
        Dim f As New frmAccounts1
        f.Show()

    End Sub

    Private Sub mnu2ACCOUNTTREE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2ACCOUNTTREE.Click
        On Error Resume Next

        mnuACCOUNTTREE_Click(sender, e)

    End Sub

    Private Sub mnu2SALESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2SALESSEARCHANDPRINT.Click
        On Error Resume Next

        mnuSALESSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu2PURCHASESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2PURCHASESSEARCHANDPRINT.Click
        On Error Resume Next

        mnuPURCHASESSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu2BANKSSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2BANKSSEARCHANDPRINT.Click
        On Error Resume Next

        mnuBANKSSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu2LOCSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2LOCSEARCHANDPRINT.Click
        On Error Resume Next

        mnuLOCSEARCHANDPRINT_Click(sender, e)  'جستجو در وامها

    End Sub

    Private Sub mnu2STOCKSSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2STOCKSSEARCHANDPRINT.Click
        On Error Resume Next

        mnuSTOCKSSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu2EMPLOYEESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2EMPLOYEESSEARCHANDPRINT.Click
        On Error Resume Next

        mnuEMPLOYEESSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu2SALARIESSEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2SALARIESSEARCHANDPRINT.Click
        On Error Resume Next

        mnuSALARIESSEARCHANDPRINT_Click(sender, e)

    End Sub

    Private Sub mnu3CALCULATOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3CALCULATOR.Click
        On Error Resume Next

        ' Launches the calculator through the primary handler, so the Shell call and its error
        ' handling stay in one place.
        mnuCALCULATORFILE_Click(sender, e)

    End Sub

    Private Sub mnu3COMPANY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3COMPANY.Click
        On Error Resume Next

        mnuCOMPANYFILE_Click(sender, e)

    End Sub

    Private Sub mnu3NEWFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3NEWFILE.Click
        On Error Resume Next

        ' Forwards to mnuNEWFILE_Click, which is declared outside this part of the class.
        mnuNEWFILE_Click(sender, e)

    End Sub

    Private Sub mnu3OPENFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3OPENFILE.Click
        On Error Resume Next

        mnuOPENFILE_Click(sender, e)

    End Sub

    Private Sub mnu3RESTOREFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3RESTOREFILE.Click
        On Error Resume Next

        ' Forwards to mnuRESTOREFILE_Click, which is declared outside this part of the class.
        mnuRESTOREFILE_Click(sender, e)

    End Sub

    Private Sub mnu3TELEPHONE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3TELEPHONE.Click
        On Error Resume Next

        mnuTELEPHONEFILE_Click(sender, e)

    End Sub

    Private Sub mnu3TELEPHONESEARCHANDPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3TELEPHONESEARCHANDPRINT.Click
        On Error Resume Next

        mnuTELEPHONESEARCHANDPRINTFILE_Click(sender, e)

    End Sub

    Private Sub mnu3USERSFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3USERSFILE.Click
        On Error Resume Next

        mnuUSERSFILE_Click(sender, e)

    End Sub

    Private Sub mnu3ENDFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3ENDFILE.Click
        On Error Resume Next

        ' Forwards to mnuENDFILE_Click, which is declared outside this part of the class.
        mnuENDFILE_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Applies the single flag mnu1 to all nine third-menu items, so this whole menu is either
    ''' fully enabled or fully disabled.
    ''' </summary>
    Private Sub mnu3SECURITY()
        On Error Resume Next

        mnu3CALCULATOR.Enabled = mnu1
        mnu3COMPANY.Enabled = mnu1
        mnu3NEWFILE.Enabled = mnu1
        mnu3OPENFILE.Enabled = mnu1
        mnu3RESTOREFILE.Enabled = mnu1
        mnu3TELEPHONE.Enabled = mnu1
        mnu3TELEPHONESEARCHANDPRINT.Enabled = mnu1
        mnu3USERSFILE.Enabled = mnu1
        mnu3ENDFILE.Enabled = mnu1

    End Sub


    Private Sub mnuLOGINFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

        ' Carries no Handles clause, so it runs only if a caller or AddHandler wires it up; each
        ' run opens a new modeless frmLOGIN.
        Dim f As New frmLOGIN
        f.Show()

    End Sub

    Private Sub mnuSTOCKSITEMS_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSTOCKSITEMS.Click
        On Error Resume Next

        ' The _1 suffix is part of the handler's name; mnu2STOCKSITEMS_Click calls it by that
        ' exact name.
        Dim f As New frmStocks2
        f.Show()

    End Sub

    Private Sub mnu2STOCKSITEMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2STOCKSITEMS.Click
        On Error Resume Next

        mnuSTOCKSITEMS_Click_1(sender, e)

    End Sub

    Private Sub mnuSALESEMPLOYEES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSALESEMPLOYEES.Click
        On Error Resume Next

        ' Opens frmCustomers4; mnu2SALESEMPLOYEES forwards here.
        Dim f As New frmCustomers4
        f.Show()

    End Sub

    Private Sub mnuTIMEPROJECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTIMEPROJECT.Click
        On Error Resume Next

        ' Opens frmEmployees3; mnu2TIMEPROJECT forwards here.
        Dim f As New frmEmployees3
        f.Show()

    End Sub

    Private Sub mnu2SALESEMPLOYEES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2SALESEMPLOYEES.Click
        On Error Resume Next

        mnuSALESEMPLOYEES_Click(sender, e)

    End Sub

    Private Sub mnu2TIMEPROJECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2TIMEPROJECT.Click
        On Error Resume Next

        ' The same forwarding pattern as the other mnu2 items: all behaviour lives in
        ' mnuTIMEPROJECT_Click.
        mnuTIMEPROJECT_Click(sender, e)

    End Sub
End Class
