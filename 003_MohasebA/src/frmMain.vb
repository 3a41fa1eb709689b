' Holds the main window's field half: the constructor and dispose logic plus the controls it
' declares, namely classic MainMenu and ContextMenu trees, a toolbar, a second menu bar, a tray
' icon, a timer, a file dialog and a six-label status strip. Construction runs the base Form
' constructor, then the field initializers, then InitializeComponent, which attaches the controls
' to these fields. Because they are WithEvents, any Handles-clause handlers connect when each
' field is assigned. Dispose releases the component container only on the explicit-dispose path
' and always hands off to the base form. Most menu entries exist as parallel sets under the mnu,
' mnu2 and mnu3 prefixes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs whenever the form is created, so the controls exist only after this constructor
    ''' returns; code that touches them must run later, for example in Load.
    ''' </summary>
    Public Sub New()
        ' The base Form must be built first. VB then runs field initializers, including the New
        ' rptAccounts2 behind rpt, before InitializeComponent, so rpt already exists while the
        ' controls are wired.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when called through Dispose() or Close; on the finalizer path
        ' other managed objects may already be finalized and must not be touched, so only
        ' unmanaged cleanup in the base applies.
        If disposing Then
            ' components stays Nothing when no component was given the container, so this check
            ' prevents a NullReferenceException on a form without such components.
            If Not (components Is Nothing) Then
                ' Disposing the container disposes every component it holds, in one call, rather
                ' than each field separately.
                components.Dispose()
            End If
        End If
        ' Reached on both paths, so the base form always frees its window handle and runs its own
        ' cleanup even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These menus use the older MenuItem classes, not ToolStrip items, so their Click handlers
    ''' take plain EventArgs and check or enable state lives on each MenuItem.
    ''' </summary>
    Friend WithEvents ContMenuView As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' A MainMenu shows on the form only once it is assigned to the form's Menu property; declaring
    ''' it here does not show it.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Menuview As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these menus
    ''' and labels directly without Invoke, but a slow handler blocks the window.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCend As System.Windows.Forms.MenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents CONTMenuTELPHONE As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Despite the name this is an OpenFileDialog: ShowDialog returning DialogResult.OK means
    ''' FileName holds an existing chosen path.
    ''' </summary>
    Friend WithEvents dlgCommonDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem74 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Numbered items differ only by where they are attached; neither their number nor the order of
    ''' these declarations decides the order shown, which comes from the order items enter a
    ''' parent's MenuItems collection.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem64 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem67 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem68 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem70 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem72 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem75 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem78 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem61 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem62 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem82 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem83 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem89 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem91 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem92 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem93 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem95 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem96 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem97 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem99 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem102 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem103 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem104 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The mnu set ends most file entries with FILE; mnu2 and mnu3 below repeat the same entries,
    ''' so a new command usually needs a field and handler in each set.
    ''' </summary>
    Friend WithEvents mnuCALCULATORFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCOMPANYFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNEWFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOPENFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRESTOREFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTELEPHONEFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTELEPHONESEARCHANDPRINTFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUSERSFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuENDFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCUSTOMERS As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSALES As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSALESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCUSTOMERSMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVENDERS As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPURCHASES As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPURCHASESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVENDERSMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBANKS As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBANKSSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLOC As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLOCSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCASHIER As System.Windows.Forms.MenuItem
    Friend WithEvents mnuACCOUNTTREE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMONEYMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBALANCE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuINCOMEMENU As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGENERALBALANCE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuASSETS As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSTOCKS As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSTOCKSSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEMPLOYEES As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEMPLOYEESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSALARIES As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSALARIESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each mnu2 item is a separate MenuItem object from its mnu namesake, so changing Text,
    ''' Enabled or Visible on one leaves its counterpart unchanged unless both are set.
    ''' </summary>
    Friend WithEvents mnu2CUSTOMERS As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2SALES As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2SALESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2CUSTOMERSMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2VENDERS As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2PURCHASES As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2PURCHASESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2VENDERSMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2BANKS As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2BANKSSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2LOC As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2LOCSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2CASHIER As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2ACCOUNTTREE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2MONEYMOVE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2BALANCE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2INCOMEMENU As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2GENERALBALANCE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2ASSETS As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2STOCKS As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2STOCKSSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2EMPLOYEES As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2EMPLOYEESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2SALARIES As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2SALARIESSEARCHANDPRINT As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A second classic ContextMenu alongside ContMenuView; a context menu shows only when assigned
    ''' to a control's ContextMenu property or shown by code.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The mnu3 set drops the FILE suffix that its mnu counterparts carry, for example
    ''' mnu3CALCULATOR beside mnuCALCULATORFILE, so a search by one name misses the other.
    ''' </summary>
    Friend WithEvents mnu3CALCULATOR As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3COMPANY As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3NEWFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3OPENFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3RESTOREFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3TELEPHONE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3TELEPHONESEARCHANDPRINT As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3ENDFILE As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3USERSFILE As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' A menu bar from the TD.SandBar library, a separate type from MainMenu1 and the MenuItem
    ''' fields, so its items are not reached through these MenuItem fields.
    ''' </summary>
    Friend WithEvents MenuBar1 As TD.SandBar.MenuBar
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSTOCKSITEMS As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSALESEMPLOYEES As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTIMEPROJECT As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2SALESEMPLOYEES As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2TIMEPROJECT As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A ToolStrip-family control mixed with the classic menus; its six labels follow, and code
    ''' reaches them by field name, not by position in the strip.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Declared apart from the other mnu2 fields but paired with mnuSTOCKSITEMS; declaration
    ''' position has no effect on where it appears in a menu.
    ''' </summary>
    Friend WithEvents mnu2STOCKSITEMS As System.Windows.Forms.MenuItem

#End Region

#Region " Variables "

    ''' <summary>
    ''' The balance print replaces the report with a new one on each click, so an open viewer keeps
    ''' its own.
    ''' </summary>
    Private rpt As New rptAccounts2

#End Region
End Class
