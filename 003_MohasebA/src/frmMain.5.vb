' Runs the application's main window: a timer refreshes the status bar with elapsed counters,
' dates and the time, and the file menu backs up, clears or restores the MOHASEB.mdb database or
' picks another database for constring. The other menu items open child forms or a Crystal report.
' Creating a new database depends on call order: mnuNEWFILE_Click calls MOHASEBBACKUP, which sets
' backupOk, and tables are emptied only if that copy succeeded. Every handler uses On Error Resume
' Next, so a failing statement is skipped and the next one runs.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Elapsed counters kept by Timer1_Tick; they start at zero when the form is created.
    ''' </summary>
    Dim d As Long
    Dim f As Long
    Dim g As Long
    ''' <summary>
    ''' Set only by MOHASEBBACKUP and read right after it by mnuNEWFILE_Click to decide whether
    ''' clearing may go ahead.
    ''' </summary>
    Dim backupOk As Boolean
    ''' <summary>
    ''' Each tick adds one to d; at 60, f goes up by one and d restarts at 0. At 60, f rolls into g
    ''' and restarts at 0. Labels 6, 5 and 4 show d, f and g.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Any error in the date or label code below is skipped, so one bad statement never stops
        ' the tick from updating the other labels.
        On Error Resume Next
        d = d + 1
        ToolStripStatusLabel6.Text = d
        ' Because d restarts at 0, every minute counts 60 ticks.
        If d = 60 Then
            f = f + 1
            d = 0
            ToolStripStatusLabel5.Text = f
        End If
        ' f only changes in the block above, so this rollover happens on the same tick that d
        ' wraps. Example: d=59, f=59, g=2 becomes d=0, f=0, g=3. Label 6 was already set to 60 on
        ' that tick and shows 1 on the next.
        If f = 60 Then
            g = g + 1
            f = 0
            ToolStripStatusLabel5.Text = f
            ToolStripStatusLabel4.Text = g
        End If


        Dim calendarNew As New System.Globalization.HijriCalendar
        Dim typeTest As Object
        typeTest = calendarNew.GetType

        Dim dateNow As DateTime
        dateNow = DateTime.Now

        ' Format and Now use the thread culture, so the first date and the time are written with
        ' ar-EG month names and AM/PM marks. The setting is reapplied on every tick and affects
        ' all later formatting on this thread.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-EG")
        Dim culture As New System.Globalization.CultureInfo("ar-SA")
        ToolStripStatusLabel1.Text = Format(Now(), "dd--MMMMM--yyyy")
        ' Uses the ar-SA culture, so its own calendar and month names give the second date, while
        ' label 1 shows the same moment in the ar-EG form.
        ToolStripStatusLabel2.Text = dateNow.ToString("dd--MMMMM--yyyy", culture)
        ' hh is the 12-hour clock and tt its AM/PM designator, for example 03:07:09 with the ar-EG
        ' PM text.
        ToolStripStatusLabel3.Text = Format(Now(), "hh:mm:ss tt")
        NotifyIcon1.Text = "ContosoSoft"
    End Sub
    ''' <summary>
    ''' Hides the tray icon before End, because End stops the process at once without raising the
    ''' form's Closing event.
    ''' </summary>
    Private Sub mnuENDFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuENDFILE.Click
        On Error Resume Next
        NotifyIcon1.Visible = False
        End
    End Sub
    ''' <summary>
    ''' Runs after the user confirms. It backs up the database, empties every table listed here and
    ''' then opens the users form. If the user declines, no backup is made and nothing is deleted,
    ''' but the users form still opens.
    ''' </summary>
    Private Sub mnuNEWFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNEWFILE.Click
        On Error Resume Next
        Dim x As String
        Dim cn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        If MessageBox.Show(" جارى انشاء نسخة احتياطية من قاعدة البيانات" & vbLf & vbCr & vbLf & vbCr & " جارى مسح جميع السجلات فى قاعدة البيانات" & vbLf & vbCr & vbLf & vbCr & " من فضلك حدد اسم النسخة الأحتياطية ", "انشاء نسخة احتياطية", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading) = Windows.Forms.DialogResult.Yes Then
            x = Application.StartupPath
            ' Adds the separator only when it is needed. Examples: "C:\App" gives
            ' "C:\App\MOHASEB.mdb", and "C:\" gives "C:\MOHASEB.mdb".
            If Strings.Right(x, 1) = "\" Then
                x = x & "MOHASEB.mdb"
            Else
                x = x & "\MOHASEB.mdb"
            End If
            Call MOHASEBBACKUP()
            ' A failed backup ends the handler here, so no rows are deleted and the users form is
            ' not shown.
            If Not backupOk Then Exit Sub
            Me.Text = "مؤسسة النموذج   مدير الحسابات"
            ' Builds its own path from the startup folder, not from constring, so a database
            ' chosen through the open menu does not change which file is cleared.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source =" & x
            cn.Open()
            ' Twenty-seven tables are emptied one statement at a time. Under On Error Resume Next,
            ' a statement that fails is skipped, and later tables are still cleared.
            cn.Execute("DELETE * FROM CASHIER")
            cn.Execute("DELETE * FROM ACCOUNTTREE")
            cn.Execute("DELETE * FROM ASSETS")
            cn.Execute("DELETE * FROM STOCKS")
            cn.Execute("DELETE * FROM EMPLOYEES")
            cn.Execute("DELETE * FROM INCOMEMENU")
            cn.Execute("DELETE * FROM GENERALBALANCE")
            cn.Execute("DELETE * FROM NEWTRANSACTION")
            cn.Execute("DELETE * FROM NEWMONEYMOVES")
            cn.Execute("DELETE * FROM SALARIES")
            cn.Execute("DELETE * FROM BANKS")
            cn.Execute("DELETE * FROM SALES")
            cn.Execute("DELETE * FROM PURCHASES")
            cn.Execute("DELETE * FROM LETTEROFCREDITS")
            cn.Execute("DELETE * FROM LETTEROFCREDITSCATEGORIES")
            cn.Execute("DELETE * FROM SALESCATEGORIES")
            cn.Execute("DELETE * FROM PURCHASESCATEGORIES")
            cn.Execute("DELETE * FROM CUSTOMERS")
            cn.Execute("DELETE * FROM VENDERS")
            cn.Execute("DELETE * FROM TELEPHONE")
            cn.Execute("DELETE * FROM TRANSACTIONCUSTOMERS")
            cn.Execute("DELETE * FROM TRANSACTIONVENDERS")
            cn.Execute("DELETE * FROM USERS")
            cn.Execute("DELETE * FROM EXTRAWORK")
            cn.Execute("DELETE * FROM COMPANY")
            cn.Execute("DELETE * FROM SALESEMPLOYEES")
            cn.Execute("DELETE * FROM STOCKSITEMS")
            ' Each Open and AddNew pair names one of the tables emptied above. A call that raises
            ' an error is skipped, and the next pair still runs.
            rs.Open("STOCKSITEMS")
            rs.AddNew()
            rs.Open("SALESEMPLOYEES")
            rs.AddNew()
            rs.Open("COMPANY")
            rs.AddNew()
            rs.Open("EXTRAWORK")
            rs.AddNew()
            rs.Open("USERS")
            rs.AddNew()
            rs.Open("CASHIER")
            rs.AddNew()
            rs.Open("ACCOUNTTREE")
            rs.AddNew()
            rs.Open("ASSETS")
            rs.AddNew()
            rs.Open("STOCKS")
            rs.AddNew()
            rs.Open("EMPLOYEES")
            rs.AddNew()
            rs.Open("INCOMEMENU")
            rs.AddNew()
            rs.Open("GENERALBALANCE")
            rs.AddNew()
            rs.Open("NEWTRANSACTION")
            rs.AddNew()
            rs.Open("NEWMONEYMOVES")
            rs.AddNew()
            rs.Open("SALARIES")
            rs.AddNew()
            rs.Open("BANKS")
            rs.AddNew()
            rs.Open("SALES")
            rs.AddNew()
            rs.Open("PURCHASES")
            rs.AddNew()
            rs.Open("LETTEROFCREDITS")
            rs.AddNew()
            rs.Open("LETTEROFCREDITSCATEGORIES")
            rs.AddNew()
            rs.Open("SALESCATEGORIES")
            rs.AddNew()
            rs.Open("PURCHASESCATEGORIES")
            rs.AddNew()
            rs.Open("CUSTOMERS")
            rs.AddNew()
            rs.Open("VENDERS")
            rs.AddNew()
            rs.Open("TELEPHONE")
            rs.AddNew()
            rs.Open("TRANSACTIONCUSTOMERS")
            rs.AddNew()
            rs.Open("TRANSACTIONVENDERS")
            rs.AddNew()
            rs.Close()
            cn.Close()
        End If
        Dim frm As New frmUsers
        frm.Show()
    End Sub
    ''' <summary>
    ''' Lets the user pick an .mdb file and builds a Jet 4.0 connection string from its path into
    ''' constring. A zero-length file name leaves constring as it was. The window title is reset in
    ''' either case.
    ''' </summary>
    Private Sub mnuOPENFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOPENFILE.Click
        On Error Resume Next
        Dim O As Object
        With dlgCommonDialog1
            .Filter = "Microsoft Access MDBs (*.mdb)|*.mdb"
            .FilterIndex = 1
            .Title = "حدد موقع مصدر البيانات"
            .ShowDialog()
            If Len(.FileName) > 0 Then
                O = dlgCommonDialog1.FileName
                constring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source =" & O
            End If
        End With
        Me.Text = "مؤسسة النموذج   مدير الحسابات"
    End Sub
    ''' <summary>
    ''' Hides the tray icon, then Application.Exit closes the remaining open forms and ends the
    ''' message loop, so closing this window ends the application.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        On Error Resume Next
        NotifyIcon1.Visible = False
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Asks for a backup number and copies the startup-folder MOHASEB.mdb into the BackupMOHASEB
    ''' subfolder. It records in backupOk only whether the copy raised an error.
    ''' </summary>
    Private Sub MOHASEBBACKUP()
        On Error Resume Next
        Dim Dbase As Object
        Dim New_Rec As Object
        Dim Save_Dbase As Object
        Me.Cursor = Nothing
        Dbase = Application.StartupPath & "\MOHASEB.mdb"
        ' InputBox returns an empty string on Cancel, which gives the name "MOHASEB - .mdb".
        ' Entering 3 gives "MOHASEB - 3.mdb".
        New_Rec = InputBox("من فضلك ادخل رقم النسخة الجديده ويفضل التسلسل", "انشاء نسخه احتياطية")
        Save_Dbase = Application.StartupPath & "\BackupMOHASEB\"
        ' Dir on the folder path returns a file name only when the folder holds a file, hidden
        ' ones included. For an existing but empty folder, MkDir runs, and its error is skipped
        ' and later cleared.
        If Dir(Save_Dbase, vbHidden) <> "" Then
            Save_Dbase = Save_Dbase & "MOHASEB - " & New_Rec & ".mdb"
        Else
            MkDir(Save_Dbase)
            Save_Dbase = Save_Dbase & "MOHASEB - " & New_Rec & ".mdb"
        End If
        ' Clears errors left by InputBox, Dir or MkDir, so backupOk reflects the FileCopy result
        ' alone.
        Err.Clear()
        FileCopy(Dbase, Save_Dbase)
        backupOk = (Err.Number = 0)
        Me.Cursor = Nothing
    End Sub
    ''' <summary>
    ''' Replaces the startup-folder MOHASEB.mdb with a user-chosen .mdb file after a warning.
    ''' Declining shows a stop notice, and a failed copy shows the error text.
    ''' </summary>
    Private Sub mnuRESTOREFILE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRESTOREFILE.Click
        On Error Resume Next
        Dim X
        Dim Y As Integer
        Dim Dbase As Object
        Dim Save_Dbase As Object
        ' DefaultButton2 makes No the preselected answer, so pressing Enter does not start the
        ' replacement.
        Y = MsgBox("جارى استبدال ملف احتياطى بدلاً من الملف الحالى . هل تريد الاستمرار", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, " تحذير ")
        If Y = vbNo Then
            Y = MsgBox("تم ايقاف عملية الاستبدال للملف الاحتياطى", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "ايقاف العمليه")
        ElseIf Y = vbYes Then
            With dlgCommonDialog1
                .Filter = "Microsoft Access MDBs (*.mdb)|*.mdb"
                .FilterIndex = 1
                .Title = "حدد موقع النسخه الاحتياطية"
                ' Cancel or an empty file name leaves the current database untouched.
                If .ShowDialog() = Windows.Forms.DialogResult.OK AndAlso Len(.FileName) > 0 Then
                    Dbase = dlgCommonDialog1.FileName
                Else
                    Me.Cursor = Nothing
                    Exit Sub
                End If
            End With
            ' The target is always the startup-folder file, whatever constring currently points
            ' to.
            Save_Dbase = Application.StartupPath & "\MOHASEB.mdb"
            ' Errors from the dialog steps are cleared first, so the check below reports only a
            ' failure of the copy.
            Err.Clear()
            FileCopy(Dbase, Save_Dbase)
            Me.Cursor = Nothing
            If Err.Number <> 0 Then
                MsgBox(Err.Description, MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRight)
                Exit Sub
            End If
            X = Save_Dbase
            MsgBox("تمت عملية استبدال الملف الاحتياطى بالملف المستخدم بنجاح", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, "تمت العملية بنجاح")
        End If
    End Sub
    ''' <summary>
    ''' Each click creates a new, non-modal instance, so repeated clicks open several copies of the
    ''' form side by side. The handlers down to mnuSALARIES_Click follow the same pattern.
    ''' </summary>
    Private Sub mnuCUSTOMERS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCUSTOMERS.Click
        On Error Resume Next
        Dim frm As New frmCustomers1
        frm.Show()
    End Sub
    Private Sub mnuSALES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSALES.Click
        On Error Resume Next
        Dim frm As New frmCustomers3
        frm.Show()
    End Sub
    Private Sub mnuCUSTOMERSMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCUSTOMERSMOVE.Click
        On Error Resume Next
        Dim frm As New frmCustomers2
        frm.Show()
    End Sub
    Private Sub mnuVENDERS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVENDERS.Click
        On Error Resume Next
        Dim frm As New frmSuppliers3
        frm.Show()
    End Sub
    Private Sub mnuVENDERSMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVENDERSMOVE.Click
        On Error Resume Next
        Dim frm As New frmSuppliers4
        frm.Show()
    End Sub
    Private Sub mnuPURCHASES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPURCHASES.Click
        On Error Resume Next
        Dim frm As New frmSuppliers1
        frm.Show()
    End Sub
    Private Sub mnuBANKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBANKS.Click
        On Error Resume Next
        Dim frm As New frmBanks1
        frm.Show()
    End Sub
    Private Sub mnuLOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLOC.Click
        On Error Resume Next
        Dim frm As New frmBanks4
        frm.Show()
    End Sub
    Private Sub mnuCASHIER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCASHIER.Click
        On Error Resume Next
        Dim frm As New frmBanks3
        frm.Show()
    End Sub
    Private Sub mnuMONEYMOVE_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMONEYMOVE.Click
        On Error Resume Next
        Dim frm As New MohasebS.frmAccounts2
        frm.Show()


    End Sub
    ''' <summary>
    ''' Shows rptAccounts2 in a new print form. It repoints the report's first three tables to the
    ''' startup-folder MOHASEB.mdb, so the report reads that file whatever location is stored in it.
    ''' The source is set and refreshed before Show, so the window opens with data loaded.
    ''' </summary>
    Private Sub mnuBALANCE_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBALANCE.Click
        On Error Resume Next
        Dim frm As New frmPrint
        rpt = New rptAccounts2
        rpt.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub
    Private Sub mnuINCOMEMENU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuINCOMEMENU.Click
        On Error Resume Next
        Dim frm As New frmAccounts3
        frm.Show()
    End Sub
    Private Sub mnuGENERALBALANCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGENERALBALANCE.Click
        On Error Resume Next
        Dim frm As New frmAccounts2
        frm.Show()
    End Sub
    Private Sub mnuASSETS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuASSETS.Click
        On Error Resume Next
        Dim frm As New frmASSETS
        frm.Show()
    End Sub
    Private Sub mnuSTOCKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSTOCKS.Click
        On Error Resume Next
        Dim frm As New frmStocks1
        frm.Show()
    End Sub
    Private Sub mnuSALARIES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSALARIES.Click
        On Error Resume Next
        Dim frm As New frmEmployees4
        frm.Show()
    End Sub
    ''' <summary>
    ''' The mnu2 handlers pass sender and e to the matching first-menu handler. Both menus therefore
    ''' open the same form, and a change to what a menu item opens needs to be made only in the
    ''' first-menu handler.
    ''' </summary>
    Private Sub mnu2CUSTOMERS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2CUSTOMERS.Click
        On Error Resume Next
        mnuCUSTOMERS_Click(sender, e)
    End Sub
    Private Sub mnu2SALES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2SALES.Click
        On Error Resume Next
        mnuSALES_Click(sender, e)
    End Sub
    Private Sub mnu2CUSTOMERSMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2CUSTOMERSMOVE.Click
        On Error Resume Next
        mnuCUSTOMERSMOVE_Click(sender, e)
    End Sub
    Private Sub mnu2VENDERS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2VENDERS.Click
        On Error Resume Next
        mnuVENDERS_Click(sender, e)
    End Sub
    Private Sub mnu2PURCHASES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2PURCHASES.Click
        On Error Resume Next
        mnuPURCHASES_Click(sender, e)
    End Sub
    Private Sub mnu2VENDERSMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2VENDERSMOVE.Click
        On Error Resume Next
        mnuVENDERSMOVE_Click(sender, e)
    End Sub
    Private Sub mnu2BANKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2BANKS.Click
        On Error Resume Next
        mnuBANKS_Click(sender, e)
    End Sub
    Private Sub mnu2LOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2LOC.Click
        On Error Resume Next
        mnuLOC_Click(sender, e)
    End Sub
    Private Sub mnu2CASHIER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2CASHIER.Click
        On Error Resume Next
        mnuCASHIER_Click(sender, e)
    End Sub
    Private Sub mnu2MONEYMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2MONEYMOVE.Click
        On Error Resume Next
        ' Forwards to the _1 handler, which opens the frmAccounts2 form from the MohasebS
        ' namespace.
        mnuMONEYMOVE_Click_1(sender, e)
    End Sub
    Private Sub mnu2BALANCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2BALANCE.Click
        On Error Resume Next
        ' Forwards to the _1 handler, which builds a fresh rptAccounts2 for each click.
        mnuBALANCE_Click_1(sender, e)
    End Sub
    Private Sub mnu2INCOMEMENU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2INCOMEMENU.Click
        On Error Resume Next
        mnuINCOMEMENU_Click(sender, e)
    End Sub
    Private Sub mnu2GENERALBALANCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2GENERALBALANCE.Click
        On Error Resume Next
        mnuGENERALBALANCE_Click(sender, e)
    End Sub
    Private Sub mnu2ASSETS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2ASSETS.Click
        On Error Resume Next
        mnuASSETS_Click(sender, e)
    End Sub
    Private Sub mnu2STOCKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2STOCKS.Click
        On Error Resume Next
        mnuSTOCKS_Click(sender, e)
    End Sub
End Class
