' Runs the main window's lifecycle and housekeeping. On load it attaches the database, fills a
' scrolling news strip from the COMPANY table, enables menus from the M1–M8 flags and applies
' settings read through mykey. Three timers drive it: Timer1 redraws the clock and date labels,
' Timer2 scrolls the news strip, and Timer3 counts ticks toward a scheduled backup. MENU1006_Click
' is the backup routine reused by closing, the scheduled backup and the new-file command, and it
' reports its result through BACKUPOK. The new-file command backs up first, then empties a fixed
' list of tables through NEWFILE, which reports through NEWFILEFAILED, while the remaining
' handlers each open a fresh form or start an external program.
Imports System.Data.SqlClient
Imports System.Data.DataView
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    #Region "VARIABLES"
    ''' <summary>
    ''' Binding manager over the COMPANY rows loaded by NEWSBAR; it is used there only to walk the
    ''' rows by Position.
    ''' </summary>
    Private WithEvents BMB As System.Windows.Forms.BindingManagerBase
    ''' <summary>
    ''' Set by MENU1006_Click on each backup attempt and read by MENU1007_Click straight after
    ''' calling it, so the value checked there belongs to the backup made in that same click.
    ''' </summary>
    Private BACKUPOK As Boolean
    ''' <summary>
    ''' NEWFILE sets this to True when a DELETE errors but never clears it, so MENU1007_Click resets
    ''' it before the batch and checks it once after all tables.
    ''' </summary>
    Private NEWFILEFAILED As Boolean

    #End Region

    ''' <summary>
    ''' Copies the permission flags M1 to M8 onto two parallel sets of items, MAINn and CMAINn, so
    ''' both sets show the same enabled state. Under On Error Resume Next a failing line is skipped
    ''' and the remaining ones still run.
    ''' </summary>
    Private Sub SHOWMENU()
        On Error Resume Next

        Me.MAIN1.Enabled = M1
        Me.MAIN2.Enabled = M2
        Me.MAIN3.Enabled = M3
        Me.MAIN4.Enabled = M4
        Me.MAIN5.Enabled = M5
        Me.MAIN6.Enabled = M6
        Me.MAIN7.Enabled = M7
        Me.MAIN8.Enabled = M8

        Me.CMAIN1.Enabled = M1
        Me.CMAIN2.Enabled = M2
        Me.CMAIN3.Enabled = M3
        Me.CMAIN4.Enabled = M4
        Me.CMAIN5.Enabled = M5
        Me.CMAIN6.Enabled = M6
        Me.CMAIN7.Enabled = M7
        Me.CMAIN8.Enabled = M8

    End Sub
    ''' <summary>
    ''' A backup runs only when the BACKUP setting is exactly "YES"; any other value, including the
    ''' "NO" default when it is absent, skips it. Then the form's connection is disposed, the tray
    ''' icon is hidden so it does not linger, the settings key is closed, and End stops the whole
    ''' process.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        On Error Resume Next
        Application.DoEvents()

        Dim NEW1 As String

        NEW1 = mykey.GetValue("BACKUP", "NO")
        If NEW1 = "YES" Then
            Me.MENU1006_Click(sender, e)
        Else
        End If

        SqlConnection1.Dispose()
        Me.NotifyIcon1.Visible = False
        mykey.Close()
        End
    End Sub
    ''' <summary>
    ''' The database is attached first because NEWSBAR queries it next. NEWSBAR also starts Timer2,
    ''' so afterwards the NEWEVENTS setting can only stop the strip with "NO", and any value other
    ''' than "YES" or "NO" leaves it running.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Application.DoEvents()
        GETATTACHDATABASENAME()

        Dim NEWS_EVETNS As String
        Dim MYLANGUAGE As String

        Me.TBUTTON3.Enabled = True
        Me.TBUTTON4.Enabled = True
        NEWSBAR()
        SHOWMENU()

        'NEWSBAR
        NEWS_EVETNS = mykey.GetValue("NEWEVENTS", "YES")
        'LANGUAGE
        MYLANGUAGE = mykey.GetValue("LANGUAGE", "ARABIC")

        If NEWS_EVETNS = "YES" Then
            Timer2.Start()
        ElseIf NEWS_EVETNS = "NO" Then
            Timer2.Stop()
        End If

        ' ARABIC selects the second installed input language and ENGLISH the first, the same
        ' indexes TBUTTON3 and TBUTTON4 use. With only one language installed, Item(1) raises an
        ' error that is skipped, which leaves the current language. Any other LANGUAGE value
        ' changes nothing.
        If MYLANGUAGE = "ARABIC" Then
            InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages.Item(1)
        ElseIf MYLANGUAGE = "ENGLISH" Then
            InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages.Item(0)
        End If

    End Sub
    ''' <summary>
    ''' Moves the news strip one pixel right per tick. Starting at -800, the strip wraps back to
    ''' -800 once Left equals the length of the label's ToString text plus 800; for a 40-character
    ''' string that is 840, after 1640 ticks. The exact equality test is reached because Left climbs
    ''' by 1 from a value below the target.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        Application.DoEvents()
        Me.NEWEVENTS.Left = Me.NEWEVENTS.Left + 1
        If Me.NEWEVENTS.Left = Val(Me.NEWEVENTS.ToString.Length) + 800 Then
            NEWEVENTS.Left = -800
        End If
    End Sub
    ''' <summary>
    ''' For each COMPANY row in CMP1 order, appends the values CMP2 to CMP6, each prefixed by " @ ",
    ''' so two rows give ten segments. The text is added to whatever the label already holds, so a
    ''' second call repeats the content. The method then parks the strip at -800 and starts Timer2.
    ''' </summary>
    Private Sub NEWSBAR()
        On Error Resume Next
        Dim str1 As String
        Dim DT As New DataSet
        Dim I As Integer

        ' This local connection shadows the form's SqlConnection1, so closing it at the end leaves
        ' the form-level one untouched.
        Dim SqlConnection1 As New SqlConnection(constring)
        SqlConnection1.Open()
        Dim DataAdapter1 As SqlDataAdapter

        str1 = "SELECT * FROM COMPANY ORDER BY CMP1"

        DataAdapter1 = New SqlDataAdapter(str1, SqlConnection1)
        DT.Clear()
        DataAdapter1.Fill(DT, "COMPANY")

        BMB = Me.BindingContext(DT, "COMPANY")
        ' Position starts at 0 after binding, so Count passes visit each row once, and Current
        ' reads the row at the current Position.
        For I = 1 To BMB.Count
            Me.NEWEVENTS.Text = (Me.NEWEVENTS.Text + " @ " + BMB.Current("CMP2"))
            Me.NEWEVENTS.Text = (Me.NEWEVENTS.Text + " @ " + BMB.Current("CMP3"))
            Me.NEWEVENTS.Text = (Me.NEWEVENTS.Text + " @ " + BMB.Current("CMP4"))
            Me.NEWEVENTS.Text = (Me.NEWEVENTS.Text + " @ " + BMB.Current("CMP5"))
            Me.NEWEVENTS.Text = (Me.NEWEVENTS.Text + " @ " + BMB.Current("CMP6"))
            BMB.Position = BMB.Position + 1
        Next
        Me.NEWEVENTS.Left = -800
        Timer2.Start()

        DataAdapter1.Dispose()
        SqlConnection1.Close()
    End Sub
    ''' <summary>
    ''' Removes every row of the named table with an unfiltered DELETE on its own connection. The
    ''' name is concatenated into the SQL, and the only caller here passes literal table names.
    ''' </summary>
    Private Sub NEWFILE(ByVal TABLE As String)
        On Error Resume Next

        Dim SqlConnection1 As New SqlConnection(constring)
        Dim SqlCommand1 As New SqlCommand
        SqlCommand1.CommandType = CommandType.Text
        SqlCommand1.Connection = SqlConnection1
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()

        SqlConnection1.Open()
        Dim COMMANDSTR7 As String
        COMMANDSTR7 = "DELETE  FROM " & TABLE
        SqlCommand1.CommandText = COMMANDSTR7
        SqlCommand1.ExecuteNonQuery()
        ' A later successful statement does not clear Err, so a failed Open also sets the flag,
        ' not only a failed DELETE.
        If Err.Number <> 0 Then NEWFILEFAILED = True

        SqlConnection1.Close()

    End Sub
    ''' <summary>
    ''' Writes a full backup of RALLANIA. The file name has minute resolution on a 12-hour clock, so
    ''' two backups in the same minute share a name, and WITH INIT overwrites the earlier one.
    ''' </summary>
    Private Sub MENU1006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1006.Click
        On Error Resume Next

        Dim SqlConnection2 As New SqlConnection(constring)
        Dim SqlCommand2 As New SqlCommand
        SqlCommand2.CommandType = CommandType.Text
        SqlCommand2.Connection = SqlConnection2
        If SqlConnection2.State = ConnectionState.Open Then SqlConnection2.Close()

        SqlConnection2.Open()

        SqlCommand2.CommandText = "backup database RALLANIA to disk=@PATHFILE with init"

        Dim DAT1 As String
        ' The stamp follows RALLANIA with no separator. The tt designator comes from the thread
        ' culture, which Timer1_Tick sets to ar-EG, so the culture shapes the file name.
        DAT1 = Format(Now, "dd-MM-yyyy-hh-mm-tt")

        ' CreateDirectory succeeds without change when the folder exists, so it can run on every
        ' backup. The SQL Server service writes the file, so this path only receives it when the
        ' server can reach that location.
        Directory.CreateDirectory(Application.StartupPath & "\BACKUPAQSA")

        SqlCommand2.Parameters.Add("@PATHFILE", SqlDbType.NVarChar, 255).Value = Application.StartupPath & "\BACKUPAQSA\RALLANIA" & DAT1 & ".dmp"
        SqlCommand2.ExecuteNonQuery()
        ' Err still holds any error from earlier steps in this method, so a failed Open or a
        ' failed directory creation also leaves BACKUPOK False.
        BACKUPOK = (Err.Number = 0)
        SqlConnection2.Dispose()

    End Sub
    ''' <summary>
    ''' The confirmation defaults to No (Button2). Clearing proceeds only when the answer is Yes and
    ''' the backup just taken succeeded. If either condition fails, the same stop message is shown.
    ''' </summary>
    Private Sub MENU1007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1007.Click
        On Error Resume Next

        Dim ANSWER As Integer
        ANSWER = MessageBox.Show("سيتم انشاء نسخه احتياطية من قاعدة البيانات الحالية" + vbCrLf + vbCrLf + "و مسح جميع بيانات الجداول الموجودة بالقاعده موافق؟", "ملف جديد", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        ' The backup runs before the answer is checked, so one is written whether the user picks
        ' Yes or No. Because And evaluates both sides, BACKUPOK is read in either case.
        Me.MENU1006_Click(sender, e)
        If ANSWER = DialogResult.Yes And BACKUPOK Then
            Me.Cursor = Cursors.WaitCursor

            ' Each table is cleared on its own connection and failures are only noted, so a failed
            ' DELETE leaves that table's rows in place while the remaining tables are still
            ' emptied.
            NEWFILEFAILED = False
            Call NEWFILE("ACCOUNTSTREE")
            Call NEWFILE("ASSETS")
            Call NEWFILE("BANKS")
            Call NEWFILE("BUYS")
            Call NEWFILE("BUYSITEMS")
            Call NEWFILE("CASHIER")
            Call NEWFILE("CUSTOMERS")
            Call NEWFILE("CUSTOMERSMOVE")
            Call NEWFILE("EMPLOYEES")
            Call NEWFILE("EXTRAWORK")
            Call NEWFILE("GENERALBALANCE")
            Call NEWFILE("INCOMEMENU")
            Call NEWFILE("LETTEROFCREDITS")
            Call NEWFILE("LETTEROFCREDITSITEMS")
            Call NEWFILE("MOVES")
            Call NEWFILE("MOVESDATA")
            Call NEWFILE("SALARIES")
            Call NEWFILE("SALES")
            Call NEWFILE("SALESEMPLOYEES")
            Call NEWFILE("SALESITEMS")
            Call NEWFILE("STOCKS")
            Call NEWFILE("STOCKSITEMS")
            Call NEWFILE("SUPPLIERS")
            Call NEWFILE("SUPPLIERSMOVE")
            If NEWFILEFAILED Then
                MessageBox.Show("لم يتم مسح بيانات بعض الجداول", "ملف جديد", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            End If

            ' Once the tables are cleared, this opens the same users form that MENU1005 shows.
            Dim F20 As New frmUsers
            F20.Show()

            ' This disposes the form-level connection. NEWFILE does not use it, because it opens
            ' its own connection for each table.
            SqlConnection1.Dispose()
            Me.Cursor = Cursors.Default
        Else
            MessageBox.Show("تم ايقاف العملية ", "ملف جديد", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        End If
    End Sub
    ''' <summary>
    ''' Opens the Windows Date and Time control panel through rundll32. Shell returns without
    ''' waiting for it to close.
    ''' </summary>
    Private Sub TBUTTON2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON2.Click
        On Error Resume Next
        Shell("rundll32.exe shell32.dll,Control_RunDLL timedate.cpl", AppWinStyle.MinimizedFocus)
    End Sub
    ''' <summary>
    ''' Index 1, the second installed language, matches the ARABIC mapping in frmMain_Load.
    ''' </summary>
    Private Sub TBUTTON3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON3.Click
        On Error Resume Next
        InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages.Item(1)
    End Sub
    Private Sub TBUTTON4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON4.Click
        On Error Resume Next
        InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages.Item(0)
    End Sub
    ''' <summary>
    ''' Counts elapsed time in sec, min and hr, one second per tick. When sec reaches 60, min goes
    ''' up and sec resets to 0; when min reaches 60, hr goes up. The date labels are rebuilt on
    ''' every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        Application.DoEvents()

        sec = sec + 1
        TSL1.Text = sec
        If sec = 60 Then
            min = min + 1
            sec = 0
            TSL2.Text = min
        End If

        If min = 60 Then
            hr = hr + 1
            min = 0
            TSL2.Text = min
            TSL3.Text = hr
        End If

        Dim HidaryCalendar As New HijriCalendar
        Dim gregorianCalendar As DateTime = DateTime.Now
        ' The culture is set on every tick, so all later culture-dependent formatting on this
        ' thread uses ar-EG, including the backup file name.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ar-EG")

        Dim Us As CultureInfo
        Us = New CultureInfo("ar-SA")

        'GREGORIAN DATES
        Me.TSL4.Text = Format(Now, "hh:mm:ss tt")
        Me.TSL5.Text = Format(Now, "dd--MMMM--yyyy")
        ' ar-SA's default calendar is not Gregorian, so this label shows the current date in that
        ' calendar. TSL5 shows the Gregorian date under ar-EG.
        Me.TSL6.Text = gregorianCalendar.ToString("dd--MMMMM--yyyy", Us)

        NotifyIcon1.Text = "المحاسب"
    End Sub
    ''' <summary>
    ''' Toggles the news strip on and off, independently of the NEWEVENTS setting applied at load.
    ''' </summary>
    Private Sub TBUTTON5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON5.Click
        On Error Resume Next
        If Me.Timer2.Enabled = True Then Timer2.Enabled = False Else Timer2.Enabled = True
    End Sub
    Private Sub MENU23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

        Dim F28 As New frmOptions
        F28.Show()

    End Sub
    ''' <summary>
    ''' Each tick raises btm. When btm equals BACKUPCOMBO (default "60"), it resets to 0, and a
    ''' backup runs only if BACKUPTIME is "YES". For example, "30" gives a backup every 30th tick.
    ''' The counter keeps cycling while backups are off, so turning them on fires at the next wrap.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        btm = btm + 1
        Application.DoEvents()

        Dim BAC As String
        Dim BAC1 As String

        BAC = mykey.GetValue("BACKUPTIME", "NO")
        BAC1 = mykey.GetValue("BACKUPCOMBO", "60")

        If BAC = "YES" And btm = BAC1 Then
            Me.MENU1006_Click(sender, e)
        End If

        If btm = BAC1 Then btm = 0

    End Sub
    ''' <summary>
    ''' Starts the Windows calculator without waiting for it.
    ''' </summary>
    Private Sub MENU1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1001.Click
        On Error Resume Next
        Shell("Calc.exe", AppWinStyle.NormalFocus)
    End Sub
    ''' <summary>
    ''' Each menu handler below creates a new form instance, so repeated clicks open separate
    ''' windows rather than reusing one.
    ''' </summary>
    Private Sub MENU1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1002.Click
        On Error Resume Next
        Dim F1 As New frmCompany
        F1.Show()
    End Sub
    Private Sub MENU1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1003.Click
        On Error Resume Next

        Dim F1 As New frmCall1
        F1.Show()
    End Sub
    Private Sub MENU1004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1004.Click
        On Error Resume Next

        Dim F1 As New frmCall2
        F1.Show()

    End Sub
    Private Sub MENU1005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1005.Click
        On Error Resume Next

        Dim F20 As New frmUsers
        F20.Show()

    End Sub
    Private Sub MENU1008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1008.Click
        On Error Resume Next
        Dim F As New frmStocks1
        F.Show()
    End Sub
    Private Sub MENU1009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1009.Click
        On Error Resume Next

        Dim F As New frmStocks2
        F.Show()

    End Sub
    Private Sub MENU1010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1010.Click
        On Error Resume Next
        Dim F As New frmStocks3
        F.Show()
    End Sub
    Private Sub MENU1011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1011.Click
        On Error Resume Next
        Dim F As New frmCustomers3
        F.Show()
    End Sub
    Private Sub MENU1012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1012.Click
        On Error Resume Next
        Dim F As New frmCustomers4
        F.Show()
    End Sub
    Private Sub MENU1013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1013.Click
        On Error Resume Next
        Dim F As New frmCustomers5
        F.Show()
    End Sub
    Private Sub MENU1014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1014.Click
        On Error Resume Next
        Dim F As New frmCustomers1
        F.Show()
    End Sub
    Private Sub MENU1015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1015.Click
        On Error Resume Next
        Dim F As New frmCustomers2
        F.Show()
    End Sub
    Private Sub MENU1016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1016.Click
        On Error Resume Next
        Dim F21 As New frmSupplies1
        F21.Show()
    End Sub
    Private Sub MENU1017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1017.Click
        On Error Resume Next
        Dim F As New frmSupplies2
        F.Show()
    End Sub
    Private Sub MENU1018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1018.Click
        On Error Resume Next
        Dim F As New frmSupplies3
        F.Show()
    End Sub
    Private Sub MENU1019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1019.Click
        On Error Resume Next
        Dim F As New frmSupplies4
        F.Show()
    End Sub
    Private Sub MENU1020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1020.Click
        On Error Resume Next
        Dim F1 As New frmBanks1
        F1.Show()
    End Sub
    Private Sub MENU1021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1021.Click
        On Error Resume Next
        Dim F As New frmBanks2
        F.Show()
    End Sub
    Private Sub MENU1022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1022.Click
        On Error Resume Next
        Dim F As New frmBanks3
        F.Show()
    End Sub
    Private Sub MENU1023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1023.Click
        On Error Resume Next
        Dim F22 As New frmBanks4
        F22.Show()
    End Sub
    Private Sub MENU1024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1024.Click
        On Error Resume Next
        Dim F As New frmBanks5
        F.Show()
    End Sub
    Private Sub MENU1025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1025.Click
        On Error Resume Next
        Dim F As New frmAccounts1
        F.Show()
    End Sub
    Private Sub MENU1026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1026.Click
        On Error Resume Next
        Dim F As New frmAccounts2
        F.Show()
    End Sub
    ''' <summary>
    ''' Unlike its neighbours, this item shows a report instead of a data-entry form.
    ''' </summary>
    Private Sub MENU1027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1027.Click
        On Error Resume Next

        Dim F As New frmPrint

        Dim RPT8 As New rptAccounts3

        ' Connection details are applied to the report before it is given to the viewer, so the
        ' refresh reads from RALLANIA.
        Call GETSERVERNAMEANDDATABASENAME(RPT8, "RALLANIA", "", "")
        F.CrystalReportViewer1.ReportSource = RPT8
        ' Zoom takes a percentage, so the report opens at 65 percent. The viewer is refreshed
        ' before the window is shown.
        F.CrystalReportViewer1.Zoom(65)
        F.CrystalReportViewer1.RefreshReport()
        F.Show()
        SqlConnection1.Close()

    End Sub
    Private Sub MENU1028_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1028.Click
        On Error Resume Next
        Dim F As New frmAccounts3
        F.Show()
    End Sub
    Private Sub MENU1029_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1029.Click
        On Error Resume Next
        Dim F As New frmAccounts4
        F.Show()
    End Sub
    Private Sub MENU1030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1030.Click
        On Error Resume Next

        Dim F24 As New frmAssets
        F24.Show()

    End Sub
    ''' <summary>
    ''' MENU1031 to MENU1034 open frmEmployees1 to frmEmployees4 in that order, each as a new
    ''' instance.
    ''' </summary>
    Private Sub MENU1031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1031.Click
        On Error Resume Next
        Dim F As New frmEmployees1
        F.Show()
    End Sub
    Private Sub MENU1032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1032.Click
        On Error Resume Next
        Dim F As New frmEmployees2
        F.Show()
    End Sub
    Private Sub MENU1033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1033.Click
        On Error Resume Next
        Dim F As New frmEmployees3
        F.Show()
    End Sub
    Private Sub MENU1034_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1034.Click
        On Error Resume Next
        Dim F As New frmEmployees4
        F.Show()
    End Sub
End Class
