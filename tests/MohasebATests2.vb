Imports Mono.Data.Sqlite
Imports Xunit
Imports MohasebA

''' <summary>
''' MohasebA's accounts, assets, stocks, employees, salaries, sales employees, company and users
''' screens and its file menu, as frmMain's menus open them after signing in, on the tests'
''' MOHASEB.mdb: each job through the screen's own buttons, checked against what the file holds.
''' </summary>
Public Class MohasebATests2
    Implements IDisposable

    ''' <summary>Signs in through frmLOGIN and returns the frmMain it opens.</summary>
    Private Shared Function SignIn(ByVal user As String, ByVal password As String) As frmMain
        ' Every test starts from a freshly signed-in frmMain, so the menu entries it clicks, and
        ' which of them are enabled, are the ones that sign-in set up.
        Return Screens.SignIn(Of frmMain)(New frmLOGIN, user, password)
    End Function

    ''' <summary>Clicks a menu entry of frmMain and returns the screen it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal entry As MenuItem) As T
        ' PerformClick runs the menu handler synchronously, so the screen is already in
        ' Application.OpenForms when the next line looks for it.
        entry.PerformClick()
        ' Last picks the newest screen of that type, because a test may open the same screen twice
        ' (for example f and g on frmAccounts1) and the earlier one stays open until Dispose.
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Runs SQL on the tests' MOHASEB.mdb and returns the first value.</summary>
    Private Shared Function Stored(ByVal sql As String, ByVal ParamArray args As Object()) As Object
        ' The tests read MOHASEB.mdb from the test assembly's base directory, the file the
        ' screens' saved records are checked against.
        Return StoredIn(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb"), sql, args)
    End Function

    ''' <summary>
    ''' Each call opens its own connection, so every read sees what a screen has already written,
    ''' with no transaction or cache shared with the screen.
    ''' </summary>
    Private Shared Function StoredIn(ByVal file As String, ByVal sql As String, ByVal ParamArray args As Object()) As Object
        ' ExecuteScalar gives the first column of the first row. SQLite integers come back as
        ' Long, which is why counts are compared with 0L and 1L, while real columns come back as
        ' Double.
        Using c As New SqliteConnection("Data Source=" & file), cmd As New SqliteCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                ' Arguments bind by position as @p0, @p1 and so on, so a value the SQL uses twice
                ' (as the CUSTOMERS insert below does) needs to be passed only once.
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Holds the program's folder (the test runner's, which every run on this machine shares) while
    ''' the file menu works on its MOHASEB.mdb: a lock file made new, or one left a minute unreleased.
    ''' </summary>
    Private Shared Function HoldProgramFolder() As IDisposable
        ' The lock file sits beside the live MOHASEB.mdb in the runner's folder, so every test on
        ' this machine that works on that file contends for the same name.
        Dim lockFile = IO.Path.Combine(Application.StartupPath, "MOHASEB.lock")
        ' The one-minute deadline is fixed at the first attempt and is not reset while the loop
        ' waits.
        Dim until = Now.AddMinutes(1)
        Do
            Try
                ' CreateNew throws IOException while another holder's file exists, so only one
                ' holder can succeed at a time. DeleteOnClose means disposing the returned stream
                ' removes the file, and that is how the Using block releases the hold.
                Return New IO.FileStream(lockFile, IO.FileMode.CreateNew, IO.FileAccess.Write, IO.FileShare.None, 1, IO.FileOptions.DeleteOnClose)
            Catch ex As IO.IOException
                ' Once the minute is past, each failed attempt deletes the existing file, treating
                ' it as left by a run that never released it, so a later pass through the loop can
                ' create it.
                If Now > until Then IO.File.Delete(lockFile)
                ' The loop waits 100 ms between attempts.
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Function

    ''' <summary>Each test's windows go with it (frmMain disposed, not closed: its closing ends the process).</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because disposing a form removes it from OpenForms and would
        ' break enumeration of the live collection.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' The thread culture is reset so that a culture set during one test cannot change number
        ' and date parsing or formatting in the next.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub

    <Fact>
    Public Sub AccountTree_AddEditDelete()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts1)(main.mnuACCOUNTTREE)
        ' The queries below match ACCOUNTNUMBER through CDbl(number), so this value has to convert
        ' to a number.
        Dim number = Unique("9")
        Dim name = Unique("حساب")
        f.btnAdd.PerformClick()
        f.editACCOUNTNUMBER.Text = number : f.ComboBox1.Text = name : f.editFIRSTDEBIT.Text = "500"
        f.btnUpdate.PerformClick()
        Assert.Equal(name, Stored("SELECT ACCOUNTNAME FROM ACCOUNTTREE WHERE ACCOUNTNUMBER = @p0", CDbl(number)))
        ' The screen writes the signed-in user's name into USERNAME on insert.
        Assert.Equal("admin", Stored("SELECT USERNAME FROM ACCOUNTTREE WHERE ACCOUNTNUMBER = @p0", CDbl(number)))
        ' A second frmAccounts1 loads from the file, so finding the name here shows that the
        ' record was stored and not only held by the first screen.
        Dim g = Open(Of frmAccounts1)(main.mnuACCOUNTTREE)
        ' The assertion relies on the newly added account being the last record the fresh screen
        ' loads.
        g.btnLast.PerformClick()
        Assert.Equal(name, g.ComboBox1.Text)
        g.editNOTES.Text = "تعديل"
        g.btnUpdate.PerformClick()
        Assert.Equal("تعديل", Stored("SELECT NOTES FROM ACCOUNTTREE WHERE ACCOUNTNUMBER = @p0", CDbl(number)))
        ' a record added after an earlier one was deleted takes a code of its own
        g.btnAdd.PerformClick()
        g.editACCOUNTNUMBER.Text = Unique("9") : g.ComboBox1.Text = Unique("حساب") : g.btnUpdate.PerformClick()
        ' btnNavPrev steps back from the second record just added to the first one, so the delete
        ' below removes the account holding number.
        g.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() g.btnDelete.PerformClick())
        Assert.Equal(0L, Stored("SELECT COUNT(*) FROM ACCOUNTTREE WHERE ACCOUNTNUMBER = @p0", CDbl(number)))
        g.btnAdd.PerformClick()
        ' The next code is the stored maximum plus one, not the row count plus one. With codes 1
        ' to 5 and code 4 deleted, the count would give 5, which is already taken, while the
        ' maximum gives 6. The CAST lets the maximum compare numerically even if CODE is held as
        ' text.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM ACCOUNTTREE")) + 1, CInt(g.editCODE.Text))
    End Sub

    <Fact>
    Public Sub AccountTree_ListShowsAccounts_PickedOneIsShown()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts1)(main.mnuACCOUNTTREE)
        Dim names = {Unique("الصندوق"), Unique("البنك")}
        For Each name In names
            f.btnAdd.PerformClick()
            f.editACCOUNTNUMBER.Text = Unique("9") : f.ComboBox1.Text = name
            f.btnUpdate.PerformClick()
        Next
        Dim g = Open(Of frmAccounts1)(main.mnuACCOUNTTREE)
        ' GetItemText returns each entry's displayed text, so the entries compare as names
        ' whatever object type the list holds.
        Dim shown = g.List1.Items.Cast(Of Object).Select(Function(o) g.List1.GetItemText(o)).ToList()
        ' The list has one entry per stored account. COUNT comes back as Long, hence CLng before
        ' CInt.
        Assert.Equal(CInt(CLng(Stored("SELECT COUNT(*) FROM ACCOUNTTREE"))), shown.Count)
        ' Setting SelectedIndex raises the list's selection handling, which moves the screen to
        ' that account and fills ComboBox1.
        g.List1.SelectedIndex = shown.IndexOf(names(0))
        Assert.Equal(names(0), g.ComboBox1.Text)
        g.btnLast.PerformClick()
        ' Navigation also moves the list, so btnLast leaves the last account selected in List1.
        Assert.Equal(names(1), g.List1.Text)
    End Sub

    <Fact>
    Public Sub GeneralBalance_TotalsSavedAndOneRecordOnly()
        ' The screen refuses a second record, so the table is emptied first. A row left by an
        ' earlier run would otherwise turn the add below into that refusal.
        Stored("DELETE FROM GENERALBALANCE")
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts2)(main.mnuGENERALBALANCE)
        f.btnAdd.PerformClick()
        f.editTOTALASSESTS.Text = "1000" : f.editTOTALLOSSES.Text = "200" : f.editTOTALSALES.Text = "300.5"
        f.editTOTALBANKS.Text = "400" : f.editTOTALSTOCKS.Text = "100" : f.editOTHERDEBITBALANCE.Text = "0"
        f.editTOTALMONEY.Text = "500" : f.editTOTALPURCHASES.Text = "250" : f.editOTHERCREDITBALANCE.Text = "50.25"
        f.btnUpdate.PerformClick()
        ' The inputs work out as 1000 + 200 + 300.5 + 100 + 0 = 1600.5 for MOHASEB11 and 500 + 250
        ' + 50.25 = 800.25 for MOHASEB12.
        Assert.Equal(1600.5, Stored("SELECT MOHASEB11 FROM GENERALBALANCE"))
        Assert.Equal(800.25, Stored("SELECT MOHASEB12 FROM GENERALBALANCE"))
        ' With one record already saved, a second add shows exactly one message, and the count
        ' below confirms that no row was written.
        Dim shown = Screens.Messages(Sub() f.btnAdd.PerformClick())
        Assert.Equal({"لايمكن اضافة اكثر من سجل "}, shown)
        Assert.Equal(1L, Stored("SELECT COUNT(*) FROM GENERALBALANCE"))
    End Sub

    <Fact>
    Public Sub IncomeMenu_TotalsSavedAndOneRecordOnly()
        ' The table is emptied for the same one-record rule the general balance screen keeps.
        Stored("DELETE FROM INCOMEMENU")
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts3)(main.mnuINCOMEMENU)
        f.btnAdd.PerformClick()
        f.editNETSALES.Text = "1000" : f.editSALESCHARGE.Text = "600"
        f.editGENERALCHARGE.Text = "100" : f.editPAYMENTCHARGE.Text = "50" : f.editLIMITS.Text = "30"
        f.editMONEYBENEFIT.Text = "20" : f.editCREDITSBENEFIT.Text = "10" : f.editOTHERBENEFIT.Text = "5.5"
        f.editOTHERLIMITS.Text = "15" : f.editINCOMETAX.Text = "70"
        f.btnUpdate.PerformClick()
        ' The stored steps trace as follows: 1000 - 600 = 400; 100 + 50 + 30 = 180; 20 + 10 + 5.5
        ' = 35.5; 400 - 180 + 35.5 = 255.5; 255.5 + 15 = 270.5; 270.5 - 70 = 200.5.
        Assert.Equal(400.0, Stored("SELECT MOHASEB4 FROM INCOMEMENU"))
        Assert.Equal(180.0, Stored("SELECT MOHASEB8 FROM INCOMEMENU"))
        Assert.Equal(35.5, Stored("SELECT MOHASEB12 FROM INCOMEMENU"))
        Assert.Equal(255.5, Stored("SELECT MOHASEB13 FROM INCOMEMENU"))
        Assert.Equal(270.5, Stored("SELECT MOHASEB15 FROM INCOMEMENU"))
        Assert.Equal(200.5, Stored("SELECT MOHASEB17 FROM INCOMEMENU"))
        Dim shown = Screens.Messages(Sub() f.btnAdd.PerformClick())
        Assert.Equal({"لايمكن اضافة اكثر من سجل "}, shown)
    End Sub

    <Fact>
    Public Sub Assets_AddWithNetAmountAndDelete()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmASSETS)(main.mnuASSETS)
        Dim name = Unique("سيارة")
        f.btnAdd.PerformClick()
        ' The code proposed by the add is the one the row is stored under, as checked below.
        Dim code = f.editCODE.Text
        f.editASSETNAME.Text = name : f.ComboBox1.Text = "سيارات"
        f.editAMOUNT.Text = "1000" : f.editLOSSPERCENT.Text = "15"
        f.btnUpdate.PerformClick()
        ' NETAMOUNT is the amount less its loss percent: 1000 - 15% of 1000 = 850.
        Assert.Equal(850.0, Stored("SELECT NETAMOUNT FROM ASSETS WHERE ASSETNAME = @p0", name))
        Assert.Equal(code, Stored("SELECT CODE FROM ASSETS WHERE ASSETNAME = @p0", name))
        Dim g = Open(Of frmASSETS)(main.mnuASSETS)
        g.btnLast.PerformClick()
        Assert.Equal(name, g.editASSETNAME.Text)
        Answered(DialogResult.Yes, Sub() g.btnDelete.PerformClick())
        Assert.Equal(0L, Stored("SELECT COUNT(*) FROM ASSETS WHERE ASSETNAME = @p0", name))
    End Sub

    <Fact>
    Public Sub Stocks_AddAndSearch()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmStocks1)(main.mnuSTOCKS)
        Dim store = Unique("مخزن")
        f.btnAdd.PerformClick()
        Dim code = f.FIELDS(0).Text
        ' FIELDS(3) takes today's date in the current culture's short date format. FIELDS(7) is
        ' the item that the search grid later shows.
        f.FIELDS(1).Text = store : f.FIELDS(2).Text = "7" : f.FIELDS(3).Text = Today.ToString("d") : f.FIELDS(7).Text = "ورق"
        f.btnUpdate.PerformClick()
        Assert.Equal(store, Stored("SELECT STOCK FROM STOCKS WHERE CODE = @p0", code))
        ' REVIEWERBUTTON stamps the current record with the signed-in user and today's date, and
        ' the date is stored as dd-MM-yyyy text.
        f.REVIEWERBUTTON.PerformClick()
        Assert.Equal("admin", Stored("SELECT REVIEWERNAME FROM STOCKS WHERE CODE = @p0", code))
        Assert.Equal(Today.ToString("dd-MM-yyyy"), Stored("SELECT REVIEWDATE FROM STOCKS WHERE CODE = @p0", code))
        Dim s = Open(Of frmStocks3)(main.mnuSTOCKSSEARCHANDPRINT)
        ' The store list is filled when the search screen opens, so it already holds the store
        ' saved above.
        Assert.Contains(store, s.ComboBox1.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        s.ComboBox1.Text = store
        ' A range from yesterday to today takes in the date stored with the record.
        s.DateTimePicker1.Value = Today.AddDays(-1) : s.DateTimePicker2.Value = Today
        s.SEARCHBUTTON.PerformClick()
        ' The grid's DataSource is a DataTable whose columns carry the screen's Arabic headings.
        Assert.Equal(1, CType(s.DataGridView1.DataSource, DataTable).Rows.Count)
        Assert.Equal("ورق", CType(s.DataGridView1.DataSource, DataTable).Rows(0)("الصنف"))
    End Sub

    <Fact>
    Public Sub StocksSearch_WithoutStore_AsksForIt()
        Dim main = SignIn("admin", "admin")
        Dim s = Open(Of frmStocks3)(main.mnuSTOCKSSEARCHANDPRINT)
        ' Searching with no store chosen shows exactly one prompt and runs no search.
        Assert.Equal({"من فضلك حدد اسم المخزن  الذى تبحث عنه"}, Screens.Messages(Sub() s.SEARCHBUTTON.PerformClick()))
    End Sub

    <Fact>
    Public Sub StockItems_AddWithAmount_DuplicateItemRefused()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmStocks2)(main.mnuSTOCKSITEMS)
        Dim name = Unique("صنف")
        Dim item = Unique("8")
        f.btnAdd.PerformClick()
        Dim code = f.editCODE.Text
        Assert.Equal(code & " من " & code, f.lblNavLocation.Text)
        f.editITEMCODE.Text = item : f.editITEMNAME.Text = name
        f.editQUANTITY.Text = "10" : f.editPRICE.Text = "25" : f.editDISCOUNT.Text = "20"
        f.btnUpdate.PerformClick()
        ' AMOUNT is quantity times price less the discount percent: 10 × 25 = 250, less 20% = 200.
        Assert.Equal(200.0, Stored("SELECT AMOUNT FROM STOCKSITEMS WHERE CODE = @p0", code))
        Assert.Equal(name, Stored("SELECT ITEMNAME FROM STOCKSITEMS WHERE CODE = @p0", code))
        f.btnAdd.PerformClick()
        f.editITEMCODE.Text = item
        ' No save is clicked: the duplicate check runs when the focus moves from editITEMCODE to
        ' editITEMNAME, and it refuses the code already stored.
        Dim shown = Screens.Messages(Sub()
                                         f.editITEMCODE.Focus()
                                         f.editITEMNAME.Focus()
                                     End Sub)
        Assert.Equal({"تم تسجيل بيانات الصنف سابقاً"}, shown)
        ' The refused item code still has exactly one row in the file.
        Assert.Equal(1L, Stored("SELECT COUNT(*) FROM STOCKSITEMS WHERE ITEMCODE = @p0", CDbl(item)))
        ' Cancel drops the refused row from the list too, which then repaints no removed row.
        f.btnCancel.PerformClick()
        f.editITEMCODE.Text = Unique("7")
        ' ListBox1 has to have exactly as many entries as the dataset table still holds rows.
        Assert.Equal(f.EgyDataset1.Tables("STOCKSITEMS").Rows.Count, f.ListBox1.Items.Count)
        ' a record added after an earlier one was deleted takes a code of its own (the add button
        ' takes the focus from the item code box, as a click does)
        f.btnAdd.Focus() : f.btnAdd.PerformClick()
        f.editITEMNAME.Text = name : f.btnUpdate.PerformClick()
        ' Stepping back from the record just added reaches the first item, as the code check
        ' confirms, so the delete removes that one.
        f.btnNavPrev.PerformClick()
        Assert.Equal(code, f.editCODE.Text)
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        ' The next item code is again the stored maximum plus one, so a deleted code is not handed
        ' out again.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM STOCKSITEMS")) + 1, CInt(f.editCODE.Text))
    End Sub

    <Fact>
    Public Sub Employees_AddSearchDelete()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmEmployees1)(main.mnuEMPLOYEES)
        Dim name = Unique("موظف")
        f.btnAdd.PerformClick()
        ' FIELDS(0) holds the employee code the add proposes.
        Dim code = f.FIELDS(0).Text
        f.FIELDS(1).Text = name : f.FIELDS(8).Text = "الحسابات"
        f.btnUpdate.PerformClick()
        Assert.Equal(name, Stored("SELECT OFFICERNAME FROM EMPLOYEES WHERE OFFICERCODE = @p0", code))
        Dim s = Open(Of frmEmployees2)(main.mnuEMPLOYEESSEARCHANDPRINT)
        s.ComboBox1.Text = name
        s.SEARCHBUTTON.PerformClick()
        ' The search grid shows FIELDS(8) under its Arabic department heading, for the employee
        ' found by name.
        Assert.Equal("الحسابات", CType(s.DataGridView1.DataSource, DataTable).Rows(0)("الادارة"))
        f.btnLast.PerformClick()
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.FIELDS(1).Text = name : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        ' The delete removes the first employee, the one stepped back to from the record just
        ' added, and the count below checks its code.
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        Assert.Equal(0L, Stored("SELECT COUNT(*) FROM EMPLOYEES WHERE OFFICERCODE = @p0", code))
        f.btnAdd.PerformClick()
        ' OFFICERCODE follows the same maximum-plus-one rule as the other screens' codes.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(OFFICERCODE AS INTEGER)) FROM EMPLOYEES")) + 1, CInt(f.FIELDS(0).Text))
    End Sub

    <Fact>
    Public Sub Overtime_HoursComputedAndSaved()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmEmployees3)(main.mnuTIMEPROJECT)
        Dim name = Unique("موظف")
        f.btnAdd.PerformClick()
        Dim code = f.editCODE.Text
        Assert.Equal(code & " من " & code, f.lblNavLocation.Text)
        ' A new record starts with an eight-hour span between its two time pickers, for example
        ' 08:00 to 16:00.
        Assert.Equal(Today.AddHours(16) - Today.AddHours(8), f.DateTimePicker2.Value - f.DateTimePicker1.Value)
        f.ComboBox2.Text = name : f.COMBOMONTH.Text = "يناير" : f.editWORKDAY.Text = "8"
        ' Moving the end time 2.5 hours later against an 8-hour work day leaves 10.5 - 8 = 2.5
        ' extra hours, the value stored below.
        f.DateTimePicker2.Value = f.DateTimePicker2.Value.AddHours(2.5)
        f.btnUpdate.PerformClick()
        Assert.Equal(2.5, Stored("SELECT EXTRAHOURS FROM EXTRAWORK WHERE CODE = @p0", code))
        Assert.Equal(name, Stored("SELECT OFFICERNAME FROM EXTRAWORK WHERE CODE = @p0", code))
        ' an edit of the stored record reaches the file, and its times keep their hours
        f.DateTimePicker2.Value = f.DateTimePicker2.Value.AddHours(1)
        ' Saving the edit shows no message at all.
        Assert.Empty(Screens.Messages(Sub() f.btnUpdate.PerformClick()))
        ' The end time is now 11.5 hours after the start: 11.5 - 8 = 3.5.
        Assert.Equal(3.5, Stored("SELECT EXTRAHOURS FROM EXTRAWORK WHERE CODE = @p0", code))
        ' Only the hours and minutes are compared, so whatever date part the stored time carries
        ' does not matter.
        Assert.Equal(f.DateTimePicker2.Value.ToString("HH:mm"), CDate(Stored("SELECT OFFICERTIMEOUT FROM EXTRAWORK WHERE CODE = @p0", code)).ToString("HH:mm"))
        ' one saved without a month can be edited, and a record added after an earlier one was
        ' deleted takes a code of its own
        f.btnAdd.PerformClick()
        ' COMBOMONTH is left empty for this record.
        f.ComboBox2.Text = name : f.editWORKDAY.Text = "8" : f.btnUpdate.PerformClick()
        f.editWORKDAY.Text = "7"
        Assert.Empty(Screens.Messages(Sub() f.btnUpdate.PerformClick()))
        f.btnNavPrev.PerformClick()
        Assert.Equal(code, f.editCODE.Text)
        ' Skip(1) drops the confirming question, so the assert checks that nothing more is shown
        ' after answering Yes.
        Assert.Empty(Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick()).Skip(1))
        f.btnAdd.PerformClick()
        ' EXTRAWORK codes follow the same maximum-plus-one rule.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM EXTRAWORK")) + 1, CInt(f.editCODE.Text))
    End Sub

    <Fact>
    Public Sub Salaries_NetSalaryComputedSavedAndFound()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmEmployees4)(main.mnuSALARIES)
        Dim name = Unique("موظف")
        f.btnAdd.PerformClick()
        Dim code = f.editCODE.Text
        f.COMBOBOX1.Text = name : f.COMBOMONTH.Text = "يناير"
        f.editBASICSALARY.Text = "2100" : f.editEXTRAHOURS.Text = "10" : f.editBONUSPECENT.Text = "10"
        f.editWORKTAX.Text = "50"
        f.btnUpdate.PerformClick()
        ' extra 100, bonus 210: variable 310; insurance 294 + 34.1 = 328.1; net 2100 + 310 - 328.1 - 50
        Assert.Equal(310.0, Stored("SELECT CHANGEDSALARY FROM SALARIES WHERE CODE = @p0", code))
        Assert.Equal(328.1, Stored("SELECT INSURANCEAMOUNT FROM SALARIES WHERE CODE = @p0", code))
        Assert.Equal(2031.9, Stored("SELECT NETSALARY FROM SALARIES WHERE CODE = @p0", code))
        Dim s = Open(Of frmEmployees5)(main.mnuSALARIESSEARCHANDPRINT)
        s.ComboBox1.Text = name
        s.SEARCHBUTTON.PerformClick()
        ' The search grid shows the stored net salary under its Arabic heading.
        Assert.Equal(2031.9, CType(s.DataGridView1.DataSource, DataTable).Rows(0)("صافى المرتب"))
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.COMBOBOX1.Text = name : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Assert.Equal(code, f.editCODE.Text)
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        ' SALARIES codes follow the same maximum-plus-one rule.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM SALARIES")) + 1, CInt(f.editCODE.Text))
    End Sub

    <Fact>
    Public Sub SalesEmployees_AddEditDelete()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers4)(main.mnuSALESEMPLOYEES)
        Dim name = Unique("مندوب")
        f.btnAdd.PerformClick()
        Dim code = f.editCODE.Text
        f.editNAME.Text = name : f.editPHONE.Text = "0123"
        f.btnUpdate.PerformClick()
        Assert.Equal(name, Stored("SELECT NAME FROM SALESEMPLOYEES WHERE CODE = @p0", code))
        ' Changing a field of the record already saved and updating again writes to the same row,
        ' found by code.
        f.editMOBILE.Text = "0100"
        f.btnUpdate.PerformClick()
        Assert.Equal("0100", Stored("SELECT MOBILE FROM SALESEMPLOYEES WHERE CODE = @p0", code))
        ' The delete removes the record the screen is still on.
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        Assert.Equal(0L, Stored("SELECT COUNT(*) FROM SALESEMPLOYEES WHERE CODE = @p0", code))
    End Sub

    <Fact>
    Public Sub Sales_InvoiceWithTwoLines_TotalsStoredAndListedBySearch()
        Dim customer = Unique("عميل"), employee = Unique("مندوب"), number = Unique("S-")
        ' The customer and the sales employee are written straight into the file so that the
        ' screen's pick lists hold them when it opens. @p0 fills both columns.
        Stored("INSERT INTO CUSTOMERS (CODE, CUSTOMERNAME) VALUES (@p0, @p0)", customer)
        Stored("INSERT INTO SALESEMPLOYEES (CODE, NAME) VALUES (@p0, @p0)", employee)
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers3)(main.mnuSALES)
        f.btnAdd.PerformClick()
        ' FIELDS(2) is the value the search screen later lists in ComboBox4.
        f.FIELDS(1).Text = number : f.FIELDS(2).Text = "77"
        For Each picked In {(3, customer), (22, employee)}
            Dim list = CType(f.FIELDS(picked.Item1), ComboBox)
            ' Choosing by SelectedIndex selects an entry that is in the list, so the screen's
            ' selection handling runs for it rather than only taking typed text.
            list.SelectedIndex = list.Items.IndexOf(picked.Item2)
        Next
        ' The invoice header is saved before any line is added.
        f.btnUpdate.PerformClick()
        For Each line In {({"ورق", 50.0, 4.0, 0.0}), ({"حبر", 100.0, 1.0, 20.0})}
            f.btnAddLine.PerformClick()
            For i = 0 To 3
                ' Each line's four values go into cells 2 to 5 of the last grid row, the one
                ' btnAddLine has just appended.
                f.DataGridView1.Rows(f.DataGridView1.Rows.Count - 1).Cells(i + 2).Value = line(i)
            Next
        Next
        ' rates: discount 10, sales tax 10, addition tax 1 (added to a sale), workers' fund 5 per thousand; stamp 3
        f.FIELDS(6).Text = "10" : f.FIELDS(9).Text = "10" : f.FIELDS(11).Text = "1" : f.FIELDS(15).Text = "5" : f.FIELDS(19).Text = "3"
        f.btnUpdate.PerformClick()
        ' lines 200 + 80; less 28 is 252; less 1.26, plus 25.20, 2.52 and 3
        Assert.Equal("281.46", f.FIELDS(17).Text)
        Assert.Equal(80.0, Stored("SELECT SUBTOTALS FROM SALESCATEGORIES WHERE SINVOICENUMBER = @p0 AND CATEGORYNAME = 'حبر'", number))
        ' Each stored value goes through CDbl, so the compare does not depend on the type the
        ' column returns.
        Assert.Equal({280.0, 252.0, 281.46}, {"SUBTOTAL", "NETINVOICE", "SUMTOTALS"}.Select(Function(c) CDbl(Stored("SELECT " & c & " FROM SALES WHERE SINVOICENUMBER = @p0", number))))
        ' WORDCHR has to equal what MohasebS.Module1.CALSATRO returns for the same total and
        ' argument.
        Assert.Equal(MohasebS.Module1.CALSATRO(281.46D, "EGYPT"), Stored("SELECT WORDCHR FROM SALES WHERE SINVOICENUMBER = @p0", number))
        Assert.Equal(employee, Stored("SELECT SALESEMPLOYEES FROM SALES WHERE SINVOICENUMBER = @p0", number))
        Dim s = Open(Of frmCustomers5)(main.mnuSALESSEARCHANDPRINT)
        ' Searching with no invoice number chosen shows a single prompt and opens no report.
        Assert.Equal({"من فضلك حدد رقم الفاتورة  "}, Screens.Messages(Sub() s.SEARCHANDPRINTBUTTON.PerformClick()))
        Dim listed = Function(c As ComboBox) c.Items.Cast(Of Object).Select(Function(o) CStr(o))
        Assert.Contains(number, listed(s.ComboBox3))
        Assert.Contains("77", listed(s.ComboBox4))
        Assert.Contains(customer, listed(s.ComboBox5))
        Assert.Contains("حبر", listed(s.ComboBox6))
        s.ComboBox3.Text = number
        s.SEARCHANDPRINTBUTTON.PerformClick()
        ' The newest frmPrint's viewer text carries the selection formula, with the invoice number
        ' inside a like clause.
        Assert.Contains("{SALES.SINVOICENUMBER} like '" & number & "'", Application.OpenForms.OfType(Of frmPrint).Last().CrystalReportViewer1.ShownText)
    End Sub

    <Fact>
    Public Sub Company_SaveWithLogo_OneRecordOnly()
        ' The company screen keeps one record only, so the table is emptied first.
        Stored("DELETE FROM COMPANY")
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCompany)(main.mnuCOMPANYFILE)
        Dim logo = IO.Path.GetTempFileName()
        ' A 4 × 4 PNG is written to a temporary file to serve as the logo.
        Using b As New Bitmap(4, 4) : b.Save(logo, Imaging.ImageFormat.Png) : End Using
        f.btnAdd.PerformClick()
        f.TextBox5.Text = "1" : f.TextBox1.Text = "شركة" : f.TextBox2.Text = "القاهرة"
        ' btnUpdate reads the logo from the path in OpenFileDialog1.FileName.
        f.OpenFileDialog1.FileName = logo
        f.btnUpdate.PerformClick()
        Assert.Equal("شركة", Stored("SELECT COMPANYNAME FROM COMPANY WHERE COMPANYCODE = 1"))
        ' The stored logo has as many bytes as the file, so the file is stored whole.
        Assert.Equal(New IO.FileInfo(logo).Length, CType(Stored("SELECT COMPANYLOGO FROM COMPANY"), Byte()).Length)
        Dim g = Open(Of frmCompany)(main.mnuCOMPANYFILE)
        Assert.Equal("شركة", g.TextBox1.Text)
        ' A screen opened afterwards loads the picture from the stored bytes.
        Assert.NotNull(g.PictureBox1.Image)
        Assert.Equal({"لايمكن اضافة اكثر من سجل "}, Screens.Messages(Sub() g.btnAdd.PerformClick()))
        Answered(DialogResult.Yes, Sub() g.btnDelete.PerformClick())
        Assert.Equal(0L, Stored("SELECT COUNT(*) FROM COMPANY"))
    End Sub

    <Fact>
    Public Sub Telephone_ShowsAndFindsTheStoredNumbers()
        Dim name = Unique("هاتف")
        ' TELEPHONE is reached through MohasebS's connection string. The new TEL1 is the stored
        ' maximum plus one, and COALESCE makes it 1 when the table is empty.
        Using c As New SqlClient.SqlConnection(MohasebS.Module1.constring), cmd As New SqlClient.SqlCommand("INSERT INTO TELEPHONE (TEL1, TEL2, TEL4) SELECT COALESCE(MAX(TEL1), 0) + 1, @p0, '0123' FROM TELEPHONE", c)
            cmd.Parameters.AddWithValue("@p0", name)
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of MohasebS.frmCall1)(main.mnuTELEPHONEFILE)
        ' The stored name appears among the tree's top-level nodes.
        Assert.Contains(f.TreeView1.Nodes.Cast(Of TreeNode), Function(n) n.Text = name)
        Dim s = Open(Of MohasebS.frmCall2)(main.mnuTELEPHONESEARCHANDPRINTFILE)
        s.RadioButton1.Checked = True
        s.ComboBox1.Text = name
        s.SEARCHBUTTON.PerformClick()
        ' The row found shows TEL4 in its third column.
        Assert.Equal("0123", s.ListView1.Items(0).SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub NewFile_BacksUpAndEmptiesTheFile_RestoreBringsItBack()
        ' The file menu works on MOHASEB.mdb in the program's folder.
        Dim live = IO.Path.Combine(Application.StartupPath, "MOHASEB.mdb")
        ' The same value is passed with the Yes answer below and names the backup file, so the
        ' test knows where the backup ends up.
        Dim number = Unique("")
        Dim backup = IO.Path.Combine(Application.StartupPath, "BackupMOHASEB", "MOHASEB - " & number & ".mdb")
        ' The hold stops tests from other runs on this machine from replacing or deleting the live
        ' file while this one works on it.
        Using HoldProgramFolder()
            ' The live file is overwritten with the tests' copy, so every run starts from the same
            ' content.
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb"), live, True)
            Dim main = SignIn("admin", "admin")
            Answered(DialogResult.Yes, Sub() main.mnuNEWFILE.PerformClick(), number)
            ' The backup still holds the admin user that the emptied file no longer has.
            Assert.Equal(1L, StoredIn(backup, "SELECT COUNT(*) FROM USERS WHERE MOHASEBUSERNAME = 'admin'"))
            For Each table In {"USERS", "ACCOUNTTREE", "EMPLOYEES", "COMPANY", "STOCKSITEMS", "TELEPHONE"}
                Assert.Equal(0L, StoredIn(live, "SELECT COUNT(*) FROM " & table))
            Next
            ' After the file is emptied, exactly one frmUsers is open.
            Assert.Single(Application.OpenForms.OfType(Of frmUsers))
            ' Restore reads the backup's path from dlgCommonDialog1.FileName.
            main.dlgCommonDialog1.FileName = backup
            Dim shown = Answered(DialogResult.Yes, Sub() main.mnuRESTOREFILE.PerformClick())
            Assert.Equal({"جارى استبدال ملف احتياطى بدلاً من الملف الحالى . هل تريد الاستمرار", "تمت عملية استبدال الملف الاحتياطى بالملف المستخدم بنجاح"}, shown)
            Assert.Equal(1L, StoredIn(live, "SELECT COUNT(*) FROM USERS WHERE MOHASEBUSERNAME = 'admin'"))
            ' Both files are deleted while the hold is still taken, so the next holder finds
            ' neither.
            IO.File.Delete(backup)
            IO.File.Delete(live)
        End Using
    End Sub

    <Fact>
    Public Sub NewFile_No_KeepsTheFile()
        Dim live = IO.Path.Combine(Application.StartupPath, "MOHASEB.mdb")
        Using HoldProgramFolder()
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb"), live, True)
            Dim main = SignIn("admin", "admin")
            ' Answering No leaves the live file's users as they were.
            Answered(DialogResult.No, Sub() main.mnuNEWFILE.PerformClick())
            Assert.Equal(1L, StoredIn(live, "SELECT COUNT(*) FROM USERS WHERE MOHASEBUSERNAME = 'admin'"))
            ' Even after No, exactly one frmUsers is open.
            Assert.Single(Application.OpenForms.OfType(Of frmUsers))
            IO.File.Delete(live)
        End Using
    End Sub

    <Fact>
    Public Sub Restore_No_LeavesTheFile()
        Dim main = SignIn("admin", "admin")
        ' Answering No shows the question and then the message that the restore was stopped.
        Dim shown = Answered(DialogResult.No, Sub() main.mnuRESTOREFILE.PerformClick())
        Assert.Equal({"جارى استبدال ملف احتياطى بدلاً من الملف الحالى . هل تريد الاستمرار", "تم ايقاف عملية الاستبدال للملف الاحتياطى"}, shown)
    End Sub

    <Fact>
    Public Sub OpenFile_ScreensOpenedAfterShowThatFilesRecords()
        ' The other file is a copy in the temp folder, so the account added to it never reaches
        ' the tests' MOHASEB.mdb.
        Dim other = IO.Path.Combine(IO.Path.GetTempPath(), Unique("MOHASEB") & ".mdb")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb"), other)
        Dim name = Unique("حساب")
        StoredIn(other, "INSERT INTO ACCOUNTTREE (ACCOUNTNUMBER, ACCOUNTNAME) VALUES (1, @p0)", name)
        Dim main = SignIn("admin", "admin")
        ' Opening a file changes Module1.constring for the whole process. Finally puts it back so
        ' that later tests again read the tests' file.
        Dim kept = Module1.constring
        Try
            main.dlgCommonDialog1.FileName = other
            Answered(DialogResult.OK, Sub() main.mnuOPENFILE.PerformClick())
            ' A screen opened after the switch loads from the other file, so its list holds the
            ' account added only there.
            Dim f = Open(Of frmAccounts1)(main.mnuACCOUNTTREE)
            Assert.Contains(name, f.List1.Items.Cast(Of Object).Select(Function(o) f.List1.GetItemText(o)))
        Finally
            Module1.constring = kept
        End Try
    End Sub

    <Fact>
    Public Sub MoneyMoves_JournalEntryStoresTheSignedInUser()
        MohasebS.Module1.USERNAME = Nothing ' as a MohasebS sign-in earlier in this run may have set it
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of MohasebS.frmAccounts2)(main.mnuMONEYMOVE)
        ' The next journal number is the stored maximum of MOV2 plus one, or 1 when MOVES is
        ' empty.
        Dim number = CInt(MohasebSTests.Stored("SELECT COALESCE(MAX(MOV2), 0) + 1 FROM MOVES"))
        f.ADDBUTTON.PerformClick()
        MohasebSTests.EnterNumber(f.TEXT2, number, f.TEXT3)
        ' With MohasebS.Module1.USERNAME cleared first, the admin stored in MOV5 comes from the
        ' MohasebA sign-in above and not from a value left behind.
        Assert.Equal("admin", MohasebSTests.Stored("SELECT MOV5 FROM MOVES WHERE MOV2 = @p0", number))
    End Sub

    <Fact>
    Public Sub Users_NewUserSignsInWithItsRights()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmUsers)(main.mnuUSERSFILE)
        Dim name = Unique("u")
        f.btnAdd.PerformClick()
        f.TextBox2.Text = name : f.TextBox3.Text = "pw"
        ' All twelve rights are set to False first, so ComboBox6 and ComboBox9 are the only ones
        ' set True and the asserts below show their effect alone.
        For Each c In {f.ComboBox1, f.ComboBox2, f.ComboBox3, f.ComboBox4, f.ComboBox5, f.ComboBox6, f.ComboBox7, f.ComboBox8, f.ComboBox9, f.ComboBox10, f.ComboBox11, f.ComboBox12}
            c.Text = "False"
        Next
        f.ComboBox6.Text = "True" : f.ComboBox9.Text = "True"
        f.btnUpdate.PerformClick()
        ' main is disposed rather than closed, since closing frmMain ends the process.
        main.Dispose()
        main = SignIn(name, "pw")
        Assert.True(main.MenuItem70.Enabled)
        Assert.False(main.Menuview.Enabled)
        Assert.False(main.MenuItem26.Enabled)
        Dim a = Open(Of frmASSETS)(main.mnuASSETS)
        ' For this user, frmASSETS enables adding but not updating.
        Assert.True(a.btnAdd.Enabled)
        Assert.False(a.btnUpdate.Enabled)
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.TextBox2.Text = Unique("u") : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Assert.Equal(name, f.TextBox2.Text)
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        ' MOHASEBCODE shown in TextBox1 follows the same maximum-plus-one rule.
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(MOHASEBCODE AS INTEGER)) FROM USERS")) + 1, CInt(f.TextBox1.Text))
    End Sub
End Class
