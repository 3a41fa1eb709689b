#Region " Imports "

Imports System.ComponentModel

#End Region
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Codes " 'Class Codes
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim reader As New System.Configuration.AppSettingsReader
        Me.ContMenuView = New System.Windows.Forms.ContextMenu
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.mnu2SALESEMPLOYEES = New System.Windows.Forms.MenuItem
        Me.MenuItem54 = New System.Windows.Forms.MenuItem
        Me.mnu2CUSTOMERS = New System.Windows.Forms.MenuItem
        Me.MenuItem62 = New System.Windows.Forms.MenuItem
        Me.mnu2SALES = New System.Windows.Forms.MenuItem
        Me.MenuItem63 = New System.Windows.Forms.MenuItem
        Me.mnu2SALESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnu2CUSTOMERSMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.mnu2VENDERS = New System.Windows.Forms.MenuItem
        Me.MenuItem60 = New System.Windows.Forms.MenuItem
        Me.mnu2PURCHASES = New System.Windows.Forms.MenuItem
        Me.MenuItem61 = New System.Windows.Forms.MenuItem
        Me.mnu2PURCHASESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnu2VENDERSMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.CONTMenuTELPHONE = New System.Windows.Forms.MenuItem
        Me.mnu2BANKS = New System.Windows.Forms.MenuItem
        Me.MenuItem82 = New System.Windows.Forms.MenuItem
        Me.mnu2BANKSSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnu2LOC = New System.Windows.Forms.MenuItem
        Me.MenuItem83 = New System.Windows.Forms.MenuItem
        Me.mnu2LOCSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnu2CASHIER = New System.Windows.Forms.MenuItem
        Me.MenuItem74 = New System.Windows.Forms.MenuItem
        Me.MenuCend = New System.Windows.Forms.MenuItem
        Me.mnu2ACCOUNTTREE = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.mnu2MONEYMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem89 = New System.Windows.Forms.MenuItem
        Me.mnu2BALANCE = New System.Windows.Forms.MenuItem
        Me.MenuItem91 = New System.Windows.Forms.MenuItem
        Me.mnu2INCOMEMENU = New System.Windows.Forms.MenuItem
        Me.MenuItem92 = New System.Windows.Forms.MenuItem
        Me.mnu2GENERALBALANCE = New System.Windows.Forms.MenuItem
        Me.MenuItem95 = New System.Windows.Forms.MenuItem
        Me.MenuItem93 = New System.Windows.Forms.MenuItem
        Me.mnu2ASSETS = New System.Windows.Forms.MenuItem
        Me.MenuItem96 = New System.Windows.Forms.MenuItem
        Me.MenuItem97 = New System.Windows.Forms.MenuItem
        Me.mnu2STOCKSITEMS = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.mnu2STOCKS = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnu2STOCKSSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem102 = New System.Windows.Forms.MenuItem
        Me.MenuItem99 = New System.Windows.Forms.MenuItem
        Me.mnu2EMPLOYEES = New System.Windows.Forms.MenuItem
        Me.MenuItem103 = New System.Windows.Forms.MenuItem
        Me.mnu2EMPLOYEESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.mnu2TIMEPROJECT = New System.Windows.Forms.MenuItem
        Me.MenuItem55 = New System.Windows.Forms.MenuItem
        Me.mnu2SALARIES = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.mnu2SALARIESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Menuview = New System.Windows.Forms.MenuItem
        Me.mnuCALCULATORFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuCOMPANYFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.mnuNEWFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.mnuOPENFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuRESTOREFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuTELEPHONEFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnuTELEPHONESEARCHANDPRINTFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnuUSERSFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.mnuENDFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem72 = New System.Windows.Forms.MenuItem
        Me.mnuSTOCKSITEMS = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.mnuSTOCKS = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.mnuSTOCKSSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.mnuSALESEMPLOYEES = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.mnuCUSTOMERS = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.mnuSALES = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.mnuSALESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem49 = New System.Windows.Forms.MenuItem
        Me.mnuCUSTOMERSMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.mnuVENDERS = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.mnuPURCHASES = New System.Windows.Forms.MenuItem
        Me.MenuItem51 = New System.Windows.Forms.MenuItem
        Me.mnuPURCHASESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.mnuVENDERSMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.mnuBANKS = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuBANKSSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.mnuLOC = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.mnuLOCSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.mnuCASHIER = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.mnuACCOUNTTREE = New System.Windows.Forms.MenuItem
        Me.MenuItem104 = New System.Windows.Forms.MenuItem
        Me.mnuMONEYMOVE = New System.Windows.Forms.MenuItem
        Me.MenuItem64 = New System.Windows.Forms.MenuItem
        Me.mnuBALANCE = New System.Windows.Forms.MenuItem
        Me.MenuItem67 = New System.Windows.Forms.MenuItem
        Me.mnuINCOMEMENU = New System.Windows.Forms.MenuItem
        Me.MenuItem68 = New System.Windows.Forms.MenuItem
        Me.mnuGENERALBALANCE = New System.Windows.Forms.MenuItem
        Me.MenuItem70 = New System.Windows.Forms.MenuItem
        Me.mnuASSETS = New System.Windows.Forms.MenuItem
        Me.MenuItem75 = New System.Windows.Forms.MenuItem
        Me.mnuEMPLOYEES = New System.Windows.Forms.MenuItem
        Me.MenuItem78 = New System.Windows.Forms.MenuItem
        Me.mnuEMPLOYEESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.mnuTIMEPROJECT = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.mnuSALARIES = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuSALARIESSEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.dlgCommonDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.mnu3CALCULATOR = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.mnu3COMPANY = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.mnu3NEWFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.mnu3OPENFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.mnu3RESTOREFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.mnu3TELEPHONE = New System.Windows.Forms.MenuItem
        Me.MenuItem50 = New System.Windows.Forms.MenuItem
        Me.mnu3TELEPHONESEARCHANDPRINT = New System.Windows.Forms.MenuItem
        Me.MenuItem52 = New System.Windows.Forms.MenuItem
        Me.mnu3USERSFILE = New System.Windows.Forms.MenuItem
        Me.MenuItem53 = New System.Windows.Forms.MenuItem
        Me.mnu3ENDFILE = New System.Windows.Forms.MenuItem
        Me.MenuBar1 = New TD.SandBar.MenuBar
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContMenuView
        '
        Me.ContMenuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem33, Me.MenuItem42, Me.MenuItem34, Me.MenuItem32, Me.CONTMenuTELPHONE, Me.MenuItem74, Me.MenuCend, Me.MenuItem95, Me.MenuItem93, Me.MenuItem96, Me.MenuItem97, Me.MenuItem102, Me.MenuItem99})
        resources.ApplyResources(Me.ContMenuView, "ContMenuView")
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 0
        Me.MenuItem33.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2SALESEMPLOYEES, Me.MenuItem54, Me.mnu2CUSTOMERS, Me.MenuItem62, Me.mnu2SALES, Me.MenuItem63, Me.mnu2SALESSEARCHANDPRINT, Me.MenuItem3, Me.mnu2CUSTOMERSMOVE})
        resources.ApplyResources(Me.MenuItem33, "MenuItem33")
        '
        'mnu2SALESEMPLOYEES
        '
        Me.mnu2SALESEMPLOYEES.Index = 0
        resources.ApplyResources(Me.mnu2SALESEMPLOYEES, "mnu2SALESEMPLOYEES")
        '
        'MenuItem54
        '
        Me.MenuItem54.Index = 1
        resources.ApplyResources(Me.MenuItem54, "MenuItem54")
        '
        'mnu2CUSTOMERS
        '
        Me.mnu2CUSTOMERS.Index = 2
        resources.ApplyResources(Me.mnu2CUSTOMERS, "mnu2CUSTOMERS")
        '
        'MenuItem62
        '
        Me.MenuItem62.Index = 3
        resources.ApplyResources(Me.MenuItem62, "MenuItem62")
        '
        'mnu2SALES
        '
        Me.mnu2SALES.Index = 4
        resources.ApplyResources(Me.mnu2SALES, "mnu2SALES")
        '
        'MenuItem63
        '
        Me.MenuItem63.Index = 5
        resources.ApplyResources(Me.MenuItem63, "MenuItem63")
        '
        'mnu2SALESSEARCHANDPRINT
        '
        Me.mnu2SALESSEARCHANDPRINT.Index = 6
        resources.ApplyResources(Me.mnu2SALESSEARCHANDPRINT, "mnu2SALESSEARCHANDPRINT")
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 7
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        '
        'mnu2CUSTOMERSMOVE
        '
        Me.mnu2CUSTOMERSMOVE.Index = 8
        resources.ApplyResources(Me.mnu2CUSTOMERSMOVE, "mnu2CUSTOMERSMOVE")
        '
        'MenuItem42
        '
        Me.MenuItem42.Index = 1
        resources.ApplyResources(Me.MenuItem42, "MenuItem42")
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 2
        Me.MenuItem34.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2VENDERS, Me.MenuItem60, Me.mnu2PURCHASES, Me.MenuItem61, Me.mnu2PURCHASESSEARCHANDPRINT, Me.MenuItem4, Me.mnu2VENDERSMOVE})
        resources.ApplyResources(Me.MenuItem34, "MenuItem34")
        '
        'mnu2VENDERS
        '
        Me.mnu2VENDERS.Index = 0
        resources.ApplyResources(Me.mnu2VENDERS, "mnu2VENDERS")
        '
        'MenuItem60
        '
        Me.MenuItem60.Index = 1
        resources.ApplyResources(Me.MenuItem60, "MenuItem60")
        '
        'mnu2PURCHASES
        '
        Me.mnu2PURCHASES.Index = 2
        resources.ApplyResources(Me.mnu2PURCHASES, "mnu2PURCHASES")
        '
        'MenuItem61
        '
        Me.MenuItem61.Index = 3
        resources.ApplyResources(Me.MenuItem61, "MenuItem61")
        '
        'mnu2PURCHASESSEARCHANDPRINT
        '
        Me.mnu2PURCHASESSEARCHANDPRINT.Index = 4
        resources.ApplyResources(Me.mnu2PURCHASESSEARCHANDPRINT, "mnu2PURCHASESSEARCHANDPRINT")
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 5
        resources.ApplyResources(Me.MenuItem4, "MenuItem4")
        '
        'mnu2VENDERSMOVE
        '
        Me.mnu2VENDERSMOVE.Index = 6
        resources.ApplyResources(Me.mnu2VENDERSMOVE, "mnu2VENDERSMOVE")
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 3
        resources.ApplyResources(Me.MenuItem32, "MenuItem32")
        '
        'CONTMenuTELPHONE
        '
        Me.CONTMenuTELPHONE.Index = 4
        Me.CONTMenuTELPHONE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2BANKS, Me.MenuItem82, Me.mnu2BANKSSEARCHANDPRINT, Me.MenuItem7, Me.mnu2LOC, Me.MenuItem83, Me.mnu2LOCSEARCHANDPRINT, Me.MenuItem9, Me.mnu2CASHIER})
        resources.ApplyResources(Me.CONTMenuTELPHONE, "CONTMenuTELPHONE")
        '
        'mnu2BANKS
        '
        Me.mnu2BANKS.Index = 0
        resources.ApplyResources(Me.mnu2BANKS, "mnu2BANKS")
        '
        'MenuItem82
        '
        Me.MenuItem82.Index = 1
        resources.ApplyResources(Me.MenuItem82, "MenuItem82")
        '
        'mnu2BANKSSEARCHANDPRINT
        '
        Me.mnu2BANKSSEARCHANDPRINT.Index = 2
        resources.ApplyResources(Me.mnu2BANKSSEARCHANDPRINT, "mnu2BANKSSEARCHANDPRINT")
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        resources.ApplyResources(Me.MenuItem7, "MenuItem7")
        '
        'mnu2LOC
        '
        Me.mnu2LOC.Index = 4
        resources.ApplyResources(Me.mnu2LOC, "mnu2LOC")
        '
        'MenuItem83
        '
        Me.MenuItem83.Index = 5
        resources.ApplyResources(Me.MenuItem83, "MenuItem83")
        '
        'mnu2LOCSEARCHANDPRINT
        '
        Me.mnu2LOCSEARCHANDPRINT.Index = 6
        resources.ApplyResources(Me.mnu2LOCSEARCHANDPRINT, "mnu2LOCSEARCHANDPRINT")
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 7
        resources.ApplyResources(Me.MenuItem9, "MenuItem9")
        '
        'mnu2CASHIER
        '
        Me.mnu2CASHIER.Index = 8
        resources.ApplyResources(Me.mnu2CASHIER, "mnu2CASHIER")
        '
        'MenuItem74
        '
        Me.MenuItem74.Index = 5
        resources.ApplyResources(Me.MenuItem74, "MenuItem74")
        '
        'MenuCend
        '
        Me.MenuCend.Index = 6
        Me.MenuCend.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2ACCOUNTTREE, Me.MenuItem29, Me.mnu2MONEYMOVE, Me.MenuItem89, Me.mnu2BALANCE, Me.MenuItem91, Me.mnu2INCOMEMENU, Me.MenuItem92, Me.mnu2GENERALBALANCE})
        resources.ApplyResources(Me.MenuCend, "MenuCend")
        '
        'mnu2ACCOUNTTREE
        '
        Me.mnu2ACCOUNTTREE.Index = 0
        resources.ApplyResources(Me.mnu2ACCOUNTTREE, "mnu2ACCOUNTTREE")
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 1
        resources.ApplyResources(Me.MenuItem29, "MenuItem29")
        '
        'mnu2MONEYMOVE
        '
        Me.mnu2MONEYMOVE.Index = 2
        resources.ApplyResources(Me.mnu2MONEYMOVE, "mnu2MONEYMOVE")
        '
        'MenuItem89
        '
        Me.MenuItem89.Index = 3
        resources.ApplyResources(Me.MenuItem89, "MenuItem89")
        '
        'mnu2BALANCE
        '
        Me.mnu2BALANCE.Index = 4
        resources.ApplyResources(Me.mnu2BALANCE, "mnu2BALANCE")
        '
        'MenuItem91
        '
        Me.MenuItem91.Index = 5
        resources.ApplyResources(Me.MenuItem91, "MenuItem91")
        '
        'mnu2INCOMEMENU
        '
        Me.mnu2INCOMEMENU.Index = 6
        resources.ApplyResources(Me.mnu2INCOMEMENU, "mnu2INCOMEMENU")
        '
        'MenuItem92
        '
        Me.MenuItem92.Index = 7
        resources.ApplyResources(Me.MenuItem92, "MenuItem92")
        '
        'mnu2GENERALBALANCE
        '
        Me.mnu2GENERALBALANCE.Index = 8
        resources.ApplyResources(Me.mnu2GENERALBALANCE, "mnu2GENERALBALANCE")
        '
        'MenuItem95
        '
        Me.MenuItem95.Index = 7
        resources.ApplyResources(Me.MenuItem95, "MenuItem95")
        '
        'MenuItem93
        '
        Me.MenuItem93.Index = 8
        Me.MenuItem93.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2ASSETS})
        resources.ApplyResources(Me.MenuItem93, "MenuItem93")
        '
        'mnu2ASSETS
        '
        Me.mnu2ASSETS.Index = 0
        resources.ApplyResources(Me.mnu2ASSETS, "mnu2ASSETS")
        '
        'MenuItem96
        '
        Me.MenuItem96.Index = 9
        resources.ApplyResources(Me.MenuItem96, "MenuItem96")
        '
        'MenuItem97
        '
        Me.MenuItem97.Index = 10
        Me.MenuItem97.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2STOCKSITEMS, Me.MenuItem19, Me.mnu2STOCKS, Me.MenuItem11, Me.mnu2STOCKSSEARCHANDPRINT})
        resources.ApplyResources(Me.MenuItem97, "MenuItem97")
        '
        'mnu2STOCKSITEMS
        '
        Me.mnu2STOCKSITEMS.Index = 0
        resources.ApplyResources(Me.mnu2STOCKSITEMS, "mnu2STOCKSITEMS")
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 1
        resources.ApplyResources(Me.MenuItem19, "MenuItem19")
        '
        'mnu2STOCKS
        '
        Me.mnu2STOCKS.Index = 2
        resources.ApplyResources(Me.mnu2STOCKS, "mnu2STOCKS")
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 3
        resources.ApplyResources(Me.MenuItem11, "MenuItem11")
        '
        'mnu2STOCKSSEARCHANDPRINT
        '
        Me.mnu2STOCKSSEARCHANDPRINT.Index = 4
        resources.ApplyResources(Me.mnu2STOCKSSEARCHANDPRINT, "mnu2STOCKSSEARCHANDPRINT")
        '
        'MenuItem102
        '
        Me.MenuItem102.Index = 11
        resources.ApplyResources(Me.MenuItem102, "MenuItem102")
        '
        'MenuItem99
        '
        Me.MenuItem99.Index = 12
        Me.MenuItem99.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu2EMPLOYEES, Me.MenuItem103, Me.mnu2EMPLOYEESSEARCHANDPRINT, Me.MenuItem12, Me.mnu2TIMEPROJECT, Me.MenuItem55, Me.mnu2SALARIES, Me.MenuItem14, Me.mnu2SALARIESSEARCHANDPRINT})
        resources.ApplyResources(Me.MenuItem99, "MenuItem99")
        '
        'mnu2EMPLOYEES
        '
        Me.mnu2EMPLOYEES.Index = 0
        resources.ApplyResources(Me.mnu2EMPLOYEES, "mnu2EMPLOYEES")
        '
        'MenuItem103
        '
        Me.MenuItem103.Index = 1
        resources.ApplyResources(Me.MenuItem103, "MenuItem103")
        '
        'mnu2EMPLOYEESSEARCHANDPRINT
        '
        Me.mnu2EMPLOYEESSEARCHANDPRINT.Index = 2
        resources.ApplyResources(Me.mnu2EMPLOYEESSEARCHANDPRINT, "mnu2EMPLOYEESSEARCHANDPRINT")
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 3
        resources.ApplyResources(Me.MenuItem12, "MenuItem12")
        '
        'mnu2TIMEPROJECT
        '
        Me.mnu2TIMEPROJECT.Index = 4
        resources.ApplyResources(Me.mnu2TIMEPROJECT, "mnu2TIMEPROJECT")
        '
        'MenuItem55
        '
        Me.MenuItem55.Index = 5
        resources.ApplyResources(Me.MenuItem55, "MenuItem55")
        '
        'mnu2SALARIES
        '
        Me.mnu2SALARIES.Index = 6
        resources.ApplyResources(Me.mnu2SALARIES, "mnu2SALARIES")
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 7
        resources.ApplyResources(Me.MenuItem14, "MenuItem14")
        '
        'mnu2SALARIESSEARCHANDPRINT
        '
        Me.mnu2SALARIESSEARCHANDPRINT.Index = 8
        resources.ApplyResources(Me.mnu2SALARIESSEARCHANDPRINT, "mnu2SALARIESSEARCHANDPRINT")
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menuview, Me.MenuItem72, Me.MenuItem17, Me.MenuItem30, Me.MenuItem35, Me.MenuItem26, Me.MenuItem70, Me.MenuItem75})
        resources.ApplyResources(Me.MainMenu1, "MainMenu1")
        '
        'Menuview
        '
        Me.Menuview.Index = 0
        Me.Menuview.MdiList = True
        Me.Menuview.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCALCULATORFILE, Me.MenuItem8, Me.mnuCOMPANYFILE, Me.MenuItem22, Me.mnuNEWFILE, Me.MenuItem41, Me.mnuOPENFILE, Me.MenuItem6, Me.mnuRESTOREFILE, Me.MenuItem5, Me.mnuTELEPHONEFILE, Me.MenuItem16, Me.mnuTELEPHONESEARCHANDPRINTFILE, Me.MenuItem10, Me.mnuUSERSFILE, Me.MenuItem24, Me.mnuENDFILE})
        resources.ApplyResources(Me.Menuview, "Menuview")
        Me.Menuview.ShowShortcut = CType(reader.GetValue("Menuview.ShowShortcut", GetType(System.Boolean)), Boolean)
        '
        'mnuCALCULATORFILE
        '
        Me.mnuCALCULATORFILE.Index = 0
        resources.ApplyResources(Me.mnuCALCULATORFILE, "mnuCALCULATORFILE")
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        resources.ApplyResources(Me.MenuItem8, "MenuItem8")
        '
        'mnuCOMPANYFILE
        '
        Me.mnuCOMPANYFILE.Index = 2
        resources.ApplyResources(Me.mnuCOMPANYFILE, "mnuCOMPANYFILE")
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 3
        resources.ApplyResources(Me.MenuItem22, "MenuItem22")
        '
        'mnuNEWFILE
        '
        Me.mnuNEWFILE.Index = 4
        resources.ApplyResources(Me.mnuNEWFILE, "mnuNEWFILE")
        '
        'MenuItem41
        '
        Me.MenuItem41.Index = 5
        resources.ApplyResources(Me.MenuItem41, "MenuItem41")
        '
        'mnuOPENFILE
        '
        Me.mnuOPENFILE.Index = 6
        resources.ApplyResources(Me.mnuOPENFILE, "mnuOPENFILE")
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 7
        resources.ApplyResources(Me.MenuItem6, "MenuItem6")
        '
        'mnuRESTOREFILE
        '
        Me.mnuRESTOREFILE.Index = 8
        resources.ApplyResources(Me.mnuRESTOREFILE, "mnuRESTOREFILE")
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 9
        resources.ApplyResources(Me.MenuItem5, "MenuItem5")
        '
        'mnuTELEPHONEFILE
        '
        Me.mnuTELEPHONEFILE.Index = 10
        resources.ApplyResources(Me.mnuTELEPHONEFILE, "mnuTELEPHONEFILE")
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 11
        resources.ApplyResources(Me.MenuItem16, "MenuItem16")
        '
        'mnuTELEPHONESEARCHANDPRINTFILE
        '
        Me.mnuTELEPHONESEARCHANDPRINTFILE.Index = 12
        resources.ApplyResources(Me.mnuTELEPHONESEARCHANDPRINTFILE, "mnuTELEPHONESEARCHANDPRINTFILE")
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 13
        resources.ApplyResources(Me.MenuItem10, "MenuItem10")
        '
        'mnuUSERSFILE
        '
        Me.mnuUSERSFILE.Index = 14
        resources.ApplyResources(Me.mnuUSERSFILE, "mnuUSERSFILE")
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 15
        resources.ApplyResources(Me.MenuItem24, "MenuItem24")
        '
        'mnuENDFILE
        '
        Me.mnuENDFILE.Index = 16
        resources.ApplyResources(Me.mnuENDFILE, "mnuENDFILE")
        '
        'MenuItem72
        '
        Me.MenuItem72.Index = 1
        Me.MenuItem72.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSTOCKSITEMS, Me.MenuItem28, Me.mnuSTOCKS, Me.MenuItem21, Me.mnuSTOCKSSEARCHANDPRINT})
        resources.ApplyResources(Me.MenuItem72, "MenuItem72")
        '
        'mnuSTOCKSITEMS
        '
        Me.mnuSTOCKSITEMS.Index = 0
        resources.ApplyResources(Me.mnuSTOCKSITEMS, "mnuSTOCKSITEMS")
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 1
        resources.ApplyResources(Me.MenuItem28, "MenuItem28")
        '
        'mnuSTOCKS
        '
        Me.mnuSTOCKS.Index = 2
        resources.ApplyResources(Me.mnuSTOCKS, "mnuSTOCKS")
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 3
        resources.ApplyResources(Me.MenuItem21, "MenuItem21")
        '
        'mnuSTOCKSSEARCHANDPRINT
        '
        Me.mnuSTOCKSSEARCHANDPRINT.Index = 4
        resources.ApplyResources(Me.mnuSTOCKSSEARCHANDPRINT, "mnuSTOCKSSEARCHANDPRINT")
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 2
        Me.MenuItem17.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSALESEMPLOYEES, Me.MenuItem36, Me.mnuCUSTOMERS, Me.MenuItem31, Me.mnuSALES, Me.MenuItem45, Me.mnuSALESSEARCHANDPRINT, Me.MenuItem49, Me.mnuCUSTOMERSMOVE})
        resources.ApplyResources(Me.MenuItem17, "MenuItem17")
        '
        'mnuSALESEMPLOYEES
        '
        Me.mnuSALESEMPLOYEES.Index = 0
        resources.ApplyResources(Me.mnuSALESEMPLOYEES, "mnuSALESEMPLOYEES")
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 1
        resources.ApplyResources(Me.MenuItem36, "MenuItem36")
        '
        'mnuCUSTOMERS
        '
        Me.mnuCUSTOMERS.Index = 2
        resources.ApplyResources(Me.mnuCUSTOMERS, "mnuCUSTOMERS")
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 3
        resources.ApplyResources(Me.MenuItem31, "MenuItem31")
        '
        'mnuSALES
        '
        Me.mnuSALES.Index = 4
        resources.ApplyResources(Me.mnuSALES, "mnuSALES")
        '
        'MenuItem45
        '
        Me.MenuItem45.Index = 5
        resources.ApplyResources(Me.MenuItem45, "MenuItem45")
        '
        'mnuSALESSEARCHANDPRINT
        '
        Me.mnuSALESSEARCHANDPRINT.Index = 6
        resources.ApplyResources(Me.mnuSALESSEARCHANDPRINT, "mnuSALESSEARCHANDPRINT")
        '
        'MenuItem49
        '
        Me.MenuItem49.Index = 7
        resources.ApplyResources(Me.MenuItem49, "MenuItem49")
        '
        'mnuCUSTOMERSMOVE
        '
        Me.mnuCUSTOMERSMOVE.Index = 8
        resources.ApplyResources(Me.mnuCUSTOMERSMOVE, "mnuCUSTOMERSMOVE")
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 3
        Me.MenuItem30.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVENDERS, Me.MenuItem48, Me.mnuPURCHASES, Me.MenuItem51, Me.mnuPURCHASESSEARCHANDPRINT, Me.MenuItem39, Me.mnuVENDERSMOVE})
        resources.ApplyResources(Me.MenuItem30, "MenuItem30")
        '
        'mnuVENDERS
        '
        Me.mnuVENDERS.Index = 0
        resources.ApplyResources(Me.mnuVENDERS, "mnuVENDERS")
        '
        'MenuItem48
        '
        Me.MenuItem48.Index = 1
        resources.ApplyResources(Me.MenuItem48, "MenuItem48")
        '
        'mnuPURCHASES
        '
        Me.mnuPURCHASES.Index = 2
        resources.ApplyResources(Me.mnuPURCHASES, "mnuPURCHASES")
        '
        'MenuItem51
        '
        Me.MenuItem51.Index = 3
        resources.ApplyResources(Me.MenuItem51, "MenuItem51")
        '
        'mnuPURCHASESSEARCHANDPRINT
        '
        Me.mnuPURCHASESSEARCHANDPRINT.Index = 4
        resources.ApplyResources(Me.mnuPURCHASESSEARCHANDPRINT, "mnuPURCHASESSEARCHANDPRINT")
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 5
        resources.ApplyResources(Me.MenuItem39, "MenuItem39")
        '
        'mnuVENDERSMOVE
        '
        Me.mnuVENDERSMOVE.Index = 6
        resources.ApplyResources(Me.mnuVENDERSMOVE, "mnuVENDERSMOVE")
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 4
        Me.MenuItem35.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBANKS, Me.MenuItem1, Me.mnuBANKSSEARCHANDPRINT, Me.MenuItem20, Me.mnuLOC, Me.MenuItem25, Me.mnuLOCSEARCHANDPRINT, Me.MenuItem37, Me.mnuCASHIER})
        resources.ApplyResources(Me.MenuItem35, "MenuItem35")
        '
        'mnuBANKS
        '
        Me.mnuBANKS.Index = 0
        resources.ApplyResources(Me.mnuBANKS, "mnuBANKS")
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        resources.ApplyResources(Me.MenuItem1, "MenuItem1")
        '
        'mnuBANKSSEARCHANDPRINT
        '
        Me.mnuBANKSSEARCHANDPRINT.Index = 2
        resources.ApplyResources(Me.mnuBANKSSEARCHANDPRINT, "mnuBANKSSEARCHANDPRINT")
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 3
        resources.ApplyResources(Me.MenuItem20, "MenuItem20")
        '
        'mnuLOC
        '
        Me.mnuLOC.Index = 4
        resources.ApplyResources(Me.mnuLOC, "mnuLOC")
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 5
        resources.ApplyResources(Me.MenuItem25, "MenuItem25")
        '
        'mnuLOCSEARCHANDPRINT
        '
        Me.mnuLOCSEARCHANDPRINT.Index = 6
        resources.ApplyResources(Me.mnuLOCSEARCHANDPRINT, "mnuLOCSEARCHANDPRINT")
        '
        'MenuItem37
        '
        Me.MenuItem37.Index = 7
        resources.ApplyResources(Me.MenuItem37, "MenuItem37")
        '
        'mnuCASHIER
        '
        Me.mnuCASHIER.Index = 8
        resources.ApplyResources(Me.mnuCASHIER, "mnuCASHIER")
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 5
        Me.MenuItem26.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuACCOUNTTREE, Me.MenuItem104, Me.mnuMONEYMOVE, Me.MenuItem64, Me.mnuBALANCE, Me.MenuItem67, Me.mnuINCOMEMENU, Me.MenuItem68, Me.mnuGENERALBALANCE})
        resources.ApplyResources(Me.MenuItem26, "MenuItem26")
        '
        'mnuACCOUNTTREE
        '
        Me.mnuACCOUNTTREE.Index = 0
        resources.ApplyResources(Me.mnuACCOUNTTREE, "mnuACCOUNTTREE")
        '
        'MenuItem104
        '
        Me.MenuItem104.Index = 1
        resources.ApplyResources(Me.MenuItem104, "MenuItem104")
        '
        'mnuMONEYMOVE
        '
        Me.mnuMONEYMOVE.Index = 2
        resources.ApplyResources(Me.mnuMONEYMOVE, "mnuMONEYMOVE")
        '
        'MenuItem64
        '
        Me.MenuItem64.Index = 3
        resources.ApplyResources(Me.MenuItem64, "MenuItem64")
        '
        'mnuBALANCE
        '
        Me.mnuBALANCE.Index = 4
        resources.ApplyResources(Me.mnuBALANCE, "mnuBALANCE")
        '
        'MenuItem67
        '
        Me.MenuItem67.Index = 5
        resources.ApplyResources(Me.MenuItem67, "MenuItem67")
        '
        'mnuINCOMEMENU
        '
        Me.mnuINCOMEMENU.Index = 6
        resources.ApplyResources(Me.mnuINCOMEMENU, "mnuINCOMEMENU")
        '
        'MenuItem68
        '
        Me.MenuItem68.Index = 7
        resources.ApplyResources(Me.MenuItem68, "MenuItem68")
        '
        'mnuGENERALBALANCE
        '
        Me.mnuGENERALBALANCE.Index = 8
        resources.ApplyResources(Me.mnuGENERALBALANCE, "mnuGENERALBALANCE")
        '
        'MenuItem70
        '
        Me.MenuItem70.Index = 6
        Me.MenuItem70.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuASSETS})
        resources.ApplyResources(Me.MenuItem70, "MenuItem70")
        '
        'mnuASSETS
        '
        Me.mnuASSETS.Index = 0
        resources.ApplyResources(Me.mnuASSETS, "mnuASSETS")
        '
        'MenuItem75
        '
        Me.MenuItem75.Index = 7
        Me.MenuItem75.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEMPLOYEES, Me.MenuItem78, Me.mnuEMPLOYEESSEARCHANDPRINT, Me.MenuItem18, Me.mnuTIMEPROJECT, Me.MenuItem38, Me.mnuSALARIES, Me.MenuItem13, Me.mnuSALARIESSEARCHANDPRINT})
        resources.ApplyResources(Me.MenuItem75, "MenuItem75")
        '
        'mnuEMPLOYEES
        '
        Me.mnuEMPLOYEES.Index = 0
        resources.ApplyResources(Me.mnuEMPLOYEES, "mnuEMPLOYEES")
        '
        'MenuItem78
        '
        Me.MenuItem78.Index = 1
        resources.ApplyResources(Me.MenuItem78, "MenuItem78")
        '
        'mnuEMPLOYEESSEARCHANDPRINT
        '
        Me.mnuEMPLOYEESSEARCHANDPRINT.Index = 2
        resources.ApplyResources(Me.mnuEMPLOYEESSEARCHANDPRINT, "mnuEMPLOYEESSEARCHANDPRINT")
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 3
        resources.ApplyResources(Me.MenuItem18, "MenuItem18")
        '
        'mnuTIMEPROJECT
        '
        Me.mnuTIMEPROJECT.Index = 4
        resources.ApplyResources(Me.mnuTIMEPROJECT, "mnuTIMEPROJECT")
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 5
        resources.ApplyResources(Me.MenuItem38, "MenuItem38")
        '
        'mnuSALARIES
        '
        Me.mnuSALARIES.Index = 6
        resources.ApplyResources(Me.mnuSALARIES, "mnuSALARIES")
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 7
        resources.ApplyResources(Me.MenuItem13, "MenuItem13")
        '
        'mnuSALARIESSEARCHANDPRINT
        '
        Me.mnuSALARIESSEARCHANDPRINT.Index = 8
        resources.ApplyResources(Me.mnuSALARIESSEARCHANDPRINT, "mnuSALARIESSEARCHANDPRINT")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenu = Me.ContMenuView
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2})
        Me.ToolBar1.Name = "ToolBar1"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.DropDownMenu = Me.ContMenuView
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        resources.ApplyResources(Me.ToolBarButton1, "ToolBarButton1")
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.DropDownMenu = Me.ContextMenu1
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        resources.ApplyResources(Me.ToolBarButton2, "ToolBarButton2")
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu3CALCULATOR, Me.MenuItem40, Me.mnu3COMPANY, Me.MenuItem43, Me.mnu3NEWFILE, Me.MenuItem46, Me.mnu3OPENFILE, Me.MenuItem44, Me.mnu3RESTOREFILE, Me.MenuItem47, Me.mnu3TELEPHONE, Me.MenuItem50, Me.mnu3TELEPHONESEARCHANDPRINT, Me.MenuItem52, Me.mnu3USERSFILE, Me.MenuItem53, Me.mnu3ENDFILE})
        resources.ApplyResources(Me.ContextMenu1, "ContextMenu1")
        '
        'mnu3CALCULATOR
        '
        Me.mnu3CALCULATOR.Index = 0
        resources.ApplyResources(Me.mnu3CALCULATOR, "mnu3CALCULATOR")
        '
        'MenuItem40
        '
        Me.MenuItem40.Index = 1
        resources.ApplyResources(Me.MenuItem40, "MenuItem40")
        '
        'mnu3COMPANY
        '
        Me.mnu3COMPANY.Index = 2
        resources.ApplyResources(Me.mnu3COMPANY, "mnu3COMPANY")
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 3
        resources.ApplyResources(Me.MenuItem43, "MenuItem43")
        '
        'mnu3NEWFILE
        '
        Me.mnu3NEWFILE.Index = 4
        resources.ApplyResources(Me.mnu3NEWFILE, "mnu3NEWFILE")
        '
        'MenuItem46
        '
        Me.MenuItem46.Index = 5
        resources.ApplyResources(Me.MenuItem46, "MenuItem46")
        '
        'mnu3OPENFILE
        '
        Me.mnu3OPENFILE.Index = 6
        resources.ApplyResources(Me.mnu3OPENFILE, "mnu3OPENFILE")
        '
        'MenuItem44
        '
        Me.MenuItem44.Index = 7
        resources.ApplyResources(Me.MenuItem44, "MenuItem44")
        '
        'mnu3RESTOREFILE
        '
        Me.mnu3RESTOREFILE.Index = 8
        resources.ApplyResources(Me.mnu3RESTOREFILE, "mnu3RESTOREFILE")
        '
        'MenuItem47
        '
        Me.MenuItem47.Index = 9
        resources.ApplyResources(Me.MenuItem47, "MenuItem47")
        '
        'mnu3TELEPHONE
        '
        Me.mnu3TELEPHONE.Index = 10
        resources.ApplyResources(Me.mnu3TELEPHONE, "mnu3TELEPHONE")
        '
        'MenuItem50
        '
        Me.MenuItem50.Index = 11
        resources.ApplyResources(Me.MenuItem50, "MenuItem50")
        '
        'mnu3TELEPHONESEARCHANDPRINT
        '
        Me.mnu3TELEPHONESEARCHANDPRINT.Index = 12
        resources.ApplyResources(Me.mnu3TELEPHONESEARCHANDPRINT, "mnu3TELEPHONESEARCHANDPRINT")
        '
        'MenuItem52
        '
        Me.MenuItem52.Index = 13
        resources.ApplyResources(Me.MenuItem52, "MenuItem52")
        '
        'mnu3USERSFILE
        '
        Me.mnu3USERSFILE.Index = 14
        resources.ApplyResources(Me.mnu3USERSFILE, "mnu3USERSFILE")
        '
        'MenuItem53
        '
        Me.MenuItem53.Index = 15
        resources.ApplyResources(Me.MenuItem53, "MenuItem53")
        '
        'mnu3ENDFILE
        '
        Me.mnu3ENDFILE.Index = 16
        resources.ApplyResources(Me.mnu3ENDFILE, "mnu3ENDFILE")
        '
        'MenuBar1
        '
        resources.ApplyResources(Me.MenuBar1, "MenuBar1")
        Me.MenuBar1.Guid = New System.Guid("b8de4805-383b-4d15-8830-4e86164a23aa")
        Me.MenuBar1.Name = "MenuBar1"
        Me.MenuBar1.OwnerForm = Me
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel4.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel5.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel6.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripStatusLabel6, "ToolStripStatusLabel6")
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ContextMenu = Me.ContMenuView
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.MenuBar1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.ShowInTaskbar = CType(reader.GetValue("frmMain.ShowInTaskbar", GetType(System.Boolean)), Boolean)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

#End Region

End Class
