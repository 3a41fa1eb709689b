Imports System.Data.SqlClient
Imports Xunit
Imports MohasebS

''' <summary>
''' MohasebS's screens as its main menu opens them, on the SQL Server stand-in's RALLANIA: each
''' job (add, save, edit, delete, search, balances, amounts in words) through the screen's own
''' buttons, checked against what RALLANIA holds afterwards.
''' </summary>
Public Class MohasebSTests
    Implements IDisposable
    ''' <summary>
    ''' Taken when xUnit builds the class, which it does once for each test, so it holds the culture
    ''' from before that test's frmMain changed it. Dispose puts it back.
    ''' </summary>
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>Signs in through frmLogin and returns the frmMain it opens.</summary>
    Private Shared Function SignIn(ByVal user As String, ByVal password As String) As frmMain
        ' The credentials are the ones the test passes. Tests that need full rights use the admin
        ' account, and Users_NewUserSignsInWithItsRights signs in again with a user it has just
        ' created.
        Return Screens.SignIn(Of frmMain)(New frmLogin, user, password)
    End Function

    ''' <summary>Clicks a menu entry of frmMain and returns the screen it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal entry As ToolStripMenuItem) As T
        ' PerformClick runs the entry's Click handler, which is what opens the screen. This
        ' happens even when the menu is not shown.
        entry.PerformClick()
        ' Last is used because an earlier instance of the same screen can still be open, as in
        ' Options_AreKept. The newest instance is the one just opened. If the click opened nothing
        ' of type T, Last throws and the test fails here.
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>One value straight from RALLANIA.</summary>
    Friend Shared Function Stored(ByVal sql As String, ByVal ParamArray args As Object()) As Object
        ' A new connection is opened for each call and closed by the Using block. So the test
        ' reads what the screens committed, independent of any connection the screens hold.
        Using c As New SqlConnection(Module1.constring), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                ' The names are positional: the first extra argument binds to @p0, the second to
                ' @p1, and so on. A query must use those names in that order. AddWithValue takes
                ' the SQL type from the .NET value, so a serial read from a text box is sent as
                ' text.
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            c.Open()
            ' ExecuteScalar gives back the first column of the first row and ignores the rest.
            ' With no rows it returns Nothing. This is why the INSERT statements passed through
            ' this helper return nothing useful and are called only for their effect.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Picks an entry of a combo box's list as a click on it does. A click raises SelectedIndexChanged
    ''' even for the entry still selected behind the text ADD emptied; setting SelectedIndex to it
    ''' would not, so the selection is let go first.
    ''' </summary>
    Private Shared Sub Pick(ByVal box As ComboBox, ByVal text As String)
        box.SelectedIndex = -1
        ' FindStringExact returns -1 when no entry matches. In that case the box is left with
        ' nothing selected rather than raising an error.
        box.SelectedIndex = box.FindStringExact(text)
    End Sub

    ''' <summary>Types the number of a new entry and leaves the box, which stores the entry's header.</summary>
    Friend Shared Sub EnterNumber(ByVal box As TextBox, ByVal number As Integer, ByVal nextBox As Control)
        ' Focus has to land on the box first. Otherwise the later move to nextBox would not be a
        ' leave of this box, and the screen's header-storing code would not run.
        box.Focus()
        box.Text = CStr(number)
        ' Moving focus away is the trigger. Setting Text alone does not store the header, which is
        ' why the invoice tests can assert on RALLANIA right after this call, before any Save.
        nextBox.Focus()
    End Sub

    ''' <summary>
    ''' Types a line into a screen's lines grid as the user does: a click on the new-row line, each
    ''' cell (column index, text) typed and left, then a click on the new-row line again, which
    ''' ends the line.
    ''' </summary>
    Private Shared Sub TypeLine(ByVal grid As MonoForms.RelatedGrid, ByVal ParamArray cells As String())
        ' Cells come in pairs of column index and text, so the array length must be even. An odd
        ' count makes cells(i + 1) run past the end. Starting on the new-row line makes the grid
        ' add the row that the following cells fill.
        grid.CurrentCell = grid(CInt(cells(0)), grid.NewRowIndex)
        For i As Integer = 0 To cells.Length - 1 Step 2
            ' After the first cell the grid has added a real row, so the row is taken from
            ' CurrentCell rather than NewRowIndex. Later pairs stay on that same line.
            grid.CurrentCell = grid(CInt(cells(i)), grid.CurrentCell.RowIndex)
            ' BeginEdit(True) selects the cell's content, so the text set next replaces it.
            ' EditingControl exists only while a cell is being edited, which is why it is read
            ' after this call.
            grid.BeginEdit(True)
            ' Setting CurrentCell on the next pass, or the jump below, ends this edit. That
            ' commits the text to the cell as leaving it with the keyboard would.
            grid.EditingControl.Text = cells(i + 1)
        Next
        ' Moving to column 0 of the new-row line commits the last cell and closes the line.
        ' Without it the last value would still be in the editing control, and Save would not see
        ' it.
        grid.CurrentCell = grid(0, grid.NewRowIndex)
    End Sub

    ''' <summary>Removes a line of a lines grid as the Delete key does on its selected row.</summary>
    Private Shared Sub RemoveLine(ByVal grid As MonoForms.RelatedGrid, ByVal index As Integer)
        ' The row must be selected because ProcessDeleteKey acts on the grid's selected rows, not
        ' on the current cell.
        grid.Rows(index).Selected = True
        ' ProcessDeleteKey is a non-public instance method, so it is reached through reflection
        ' with NonPublic and Instance flags. If no method of that name is found, GetMethod returns
        ' Nothing and the Invoke call throws.
        grid.GetType().GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Delete})
    End Sub

    ''' <summary>
    ''' Each test's windows go with it (frmMain disposed, not closed: its closing ends the process),
    ''' and so does the culture frmMain's clock set.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied with ToList first. Disposing a form removes it from
        ' Application.OpenForms, and changing that collection while enumerating it directly would
        ' fail.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' The culture is restored after the forms are gone, so a later test starts with the same
        ' number and date formatting as the first one.
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    <Fact>
    Public Sub AccountsTree_AddSaveEditDelete()
        ' Each test signs in again because Dispose after the previous test removed every window,
        ' frmMain included.
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts1)(main.MENU1025)
        Dim name = Unique("حساب")
        f.ADDBUTTON.PerformClick()
        ' The serial is read after ADD, because ADD is what fills TEXT1 with the new record's
        ' number. The later queries find the record by this value.
        Dim serial = f.TEXT1.Text
        f.TEXT2.Text = name : f.ComboBox1.Text = "101" : f.ComboBox2.Text = "اصول"
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(name, Stored("SELECT ACC2 FROM ACCOUNTSTREE WHERE ACC1 = @p0", serial))
        ' After Save the screen must still show the saved record, not an emptied form, so the
        ' later Edit and Delete act on this same serial.
        Assert.Equal(name, f.TEXT2.Text)
        f.TEXT3.Text = "تعديل"
        f.EDITBUTTON.PerformClick()
        Assert.Equal("تعديل", Stored("SELECT ACC7 FROM ACCOUNTSTREE WHERE ACC1 = @p0", serial))
        ' The delete asks for confirmation, and DialogResult.Yes answers it. The count of 1 checks
        ' that only that one question was put before the row went.
        Dim shown = Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        Assert.Equal(1, shown.Count)
        Assert.Equal(0, Stored("SELECT COUNT(*) FROM ACCOUNTSTREE WHERE ACC1 = @p0", serial))
    End Sub

    <Fact>
    Public Sub Users_NewUserSignsInWithItsRights()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmUsers)(main.MENU1005)
        Dim name = Unique("u")
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name : f.TEXT3.Text = "pw" : f.TEXT4.Text = "pw"
        f.CheckBox2.Checked = True : f.CheckBox9.Checked = True
        f.SAVEBUTTON.PerformClick()
        ' Dispose, not Close, for the same reason as in Dispose below. Closing frmMain would end
        ' the process.
        main.Dispose()
        main = SignIn(name, "pw")
        ' The new user's menus must follow the rights ticked before Save. Only MAIN3 is expected
        ' to be enabled among the three checked.
        Assert.True(main.MAIN3.Enabled)
        Assert.False(main.MAIN1.Enabled)
        Assert.False(main.MAIN5.Enabled)
        ' Within a screen the rights work per button. The new user may save but not edit on this
        ' screen.
        Dim c = Open(Of frmCustomers3)(main.MENU1011)
        Assert.True(c.SAVEBUTTON.Enabled)
        Assert.False(c.EDITBUTTON.Enabled)
    End Sub

    <Fact>
    Public Sub Users_PasswordNotConfirmed_IsRefused()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmUsers)(main.MENU1005)
        Dim name = Unique("u")
        f.ADDBUTTON.PerformClick()
        ' TEXT3 and TEXT4 differ, "pw" against "px", so Save must refuse. The COUNT below checks
        ' that nothing for this name reached USERS.
        f.TEXT2.Text = name : f.TEXT3.Text = "pw" : f.TEXT4.Text = "px"
        Dim shown = Screens.Messages(Sub() f.SAVEBUTTON.PerformClick())
        Assert.Equal({"من فضلك تأكد من صحة كلمة المرور"}, shown)
        Assert.Equal(0, Stored("SELECT COUNT(*) FROM USERS WHERE USR2 = @p0", name))
    End Sub

    <Fact>
    Public Sub Lock_And_LogOut()
        Dim main = SignIn("admin", "admin")
        ' MENU1036 locks the main window. Afterwards MAIN2 and the lock entry itself are disabled,
        ' and only MENU1037 stays usable.
        main.MENU1036.PerformClick()
        Assert.False(main.MAIN2.Enabled)
        Assert.False(main.MENU1036.Enabled)
        Assert.True(main.MENU1037.Enabled)
        ' Logging out shows a new frmLogin and disposes frmMain. Single checks that exactly one
        ' login window is open afterwards.
        main.MENU1037.PerformClick()
        Dim login = Application.OpenForms.OfType(Of frmLogin).Single()
        Assert.True(main.IsDisposed)
        ' The login window is disposed here. Dispose below would also catch it, since it is still
        ' in OpenForms.
        login.Dispose()
    End Sub

    <Fact>
    Public Sub Backup_WritesItsFile()
        Dim main = SignIn("admin", "admin")
        Dim folder = IO.Path.Combine(Application.StartupPath, "BACKUPAQSA")
        ' The folder is removed first so that Assert.Single counts only the file this backup
        ' wrote, not one left by an earlier run.
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        main.MENU1006.PerformClick()
        Assert.Single(IO.Directory.GetFiles(folder, "RALLANIA*.dmp"))
    End Sub

    <Fact>
    Public Sub Company_SaveWithLogo()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCompany)(main.MENU1002)
        Dim logo = IO.Path.GetTempFileName()
        Using b As New Bitmap(4, 4) : b.Save(logo, Imaging.ImageFormat.Png) : End Using
        ' The next free CMP1 is worked out here, not by the screen, because this test types the
        ' serial into TEXT1 itself. With an empty table COALESCE gives 0 + 1 = 1.
        Dim serial = CInt(Stored("SELECT COALESCE(MAX(CMP1), 0) + 1 FROM COMPANY"))
        ' TEXT1.Text gets an Integer. The project's lax conversion setting turns it into its
        ' decimal text.
        f.TEXT1.Text = serial : f.TEXT2.Text = "شركة" : f.TEXT3.Text = "القاهرة"
        ' Setting FileName stands in for choosing the file in the dialog. The screen reads the
        ' logo from this path on Save.
        f.OpenFileDialog1.FileName = logo
        f.SAVEBUTTON.PerformClick()
        Assert.Equal("شركة", Stored("SELECT CMP2 FROM COMPANY WHERE CMP1 = @p0", serial))
        ' The stored image must have exactly as many bytes as the PNG file. For the 4x4 bitmap
        ' written above, that checks that the file went in unchanged rather than re-encoded.
        Assert.Equal(New IO.FileInfo(logo).Length, CType(Stored("SELECT CMP7 FROM COMPANY WHERE CMP1 = @p0", serial), Byte()).Length)
    End Sub

    <Fact>
    Public Sub Telephone_AddAndSearch()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCall1)(main.MENU1003)
        Dim name = Unique("هاتف")
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        f.TEXT2.Text = name : f.TEXT3.Text = "الجيزة" : f.TEXT4.Text = "0123" : f.ComboBox1.Text = "محاسب"
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(name, Stored("SELECT TEL2 FROM TELEPHONE WHERE TEL1 = @p0", serial))
        ' Save must also add the name to the tree, so the tree and the table stay in step.
        Assert.Contains(f.TreeView1.Nodes.Cast(Of TreeNode), Function(n) n.Text = name)
        Dim s = Open(Of frmCall2)(main.MENU1004)
        s.RadioButton1.Checked = True
        s.ComboBox1.Text = name
        s.SEARCHBUTTON.PerformClick()
        Assert.Equal(1, s.ListView1.Items.Count)
        ' SubItems(4) is the column of the list row where the search shows the name.
        Assert.Equal(name, s.ListView1.Items(0).SubItems(4).Text)
        ' a name picked in the tree after an earlier record was deleted shows that record
        Dim names = {name & "1", name & "2", name & "3"}
        For Each added In names
            f.ADDBUTTON.PerformClick()
            f.TEXT2.Text = added
            f.SAVEBUTTON.PerformClick()
        Next
        ' LAST goes to name & "3". The two PREVIOUS clicks step back to name & "2" and then name &
        ' "1", so the delete below removes name & "1", a record older than the ones still listed.
        f.LASTBUTTON.PerformClick() : f.PREVIOUSBUTTON.PerformClick() : f.PREVIOUSBUTTON.PerformClick()
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        ' Selecting the node loads the record with that name. After the delete, the tree node and
        ' the record must still match, even though the serials now have a gap.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = names(1))
        Assert.Equal(names(1), f.TEXT2.Text)
        ' after a new file the screen shows no deleted number and goes on saving
        Answered(DialogResult.Yes, Sub() f.NEWFILEBUTTON.PerformClick())
        ' With Yes answered, the new file leaves the tree empty. The following ADD and Save must
        ' then work from an empty table with no message.
        Assert.Empty(f.TreeView1.Nodes)
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name
        Assert.Empty(Screens.Messages(Sub() f.SAVEBUTTON.PerformClick()))
        ' TEXT1 after Save holds the serial the screen chose. The stored name under that serial
        ' must be the one typed.
        Assert.Equal(name, Stored("SELECT TEL2 FROM TELEPHONE WHERE TEL1 = @p0", f.TEXT1.Text))
    End Sub

    <Fact>
    Public Sub Options_AreKept()
        Dim main = SignIn("admin", "admin")
        ' The setting is read with "YES" as its default for when it is missing. It is put back at
        ' the end so other runs see their old value.
        Dim before = Module1.mykey.GetValue("NEWEVENTS", "YES")
        Dim f = Open(Of frmOptions)(main.MENU1038)
        f.ComboBox4.Text = "NO"
        f.ButtonAPPLY.PerformClick()
        ' A second instance is opened, and it must load the value from the setting rather than
        ' share the first form's controls.
        Dim g = Open(Of frmOptions)(main.MENU1038)
        ' The setting is restored before the assertion, so a failing assertion does not leave "NO"
        ' behind.
        Module1.mykey.SetValue("NEWEVENTS", before)
        Assert.Equal("NO", g.ComboBox4.Text)
    End Sub

    <Fact>
    Public Sub Customers_AddEditDelete()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers1)(main.MENU1014)
        Dim name = Unique("عميل")
        f.ADDBUTTON.PerformClick()
        ' This screen reaches its boxes through the FIELDS collection by index. Index 0 is the
        ' serial, 1 the name and 2 the address, matching CMS1, CMS2 and CMS3 in the queries.
        Dim serial = f.FIELDS(0).Text
        f.FIELDS(1).Text = name
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(name, Stored("SELECT CMS2 FROM CUSTOMERS WHERE CMS1 = @p0", serial))
        Assert.Equal(name, f.FIELDS(1).Text)
        f.FIELDS(2).Text = "العنوان"
        f.EDITBUTTON.PerformClick()
        Assert.Equal("العنوان", Stored("SELECT CMS3 FROM CUSTOMERS WHERE CMS1 = @p0", serial))
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        Assert.Equal(0, Stored("SELECT COUNT(*) FROM CUSTOMERS WHERE CMS1 = @p0", serial))
    End Sub

    <Fact>
    Public Sub SalesEmployees_AddEdit()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers3)(main.MENU1011)
        Dim name = Unique("مندوب")
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        f.TEXT2.Text = name
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(name, Stored("SELECT SEMP2 FROM SALESEMPLOYEES WHERE SEMP1 = @p0", serial))
        ' Only TEXT3 changes between Save and Edit. The query checks that Edit wrote it to SEMP3
        ' of the same serial.
        f.TEXT3.Text = "123"
        f.EDITBUTTON.PerformClick()
        Assert.Equal("123", Stored("SELECT SEMP3 FROM SALESEMPLOYEES WHERE SEMP1 = @p0", serial))
    End Sub

    <Fact>
    Public Sub Suppliers_AddEdit_DuplicateRefused()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmSupplies1)(main.MENU1016)
        Dim name = Unique("مورد")
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        f.TEXT2.Text = name
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(name, Stored("SELECT SPLY2 FROM SUPPLIERS WHERE SPLY1 = @p0", serial))
        ' A second ADD with the same name must be refused. The COUNT of 1 checks that the first
        ' row is the only one.
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name
        Dim shown = Screens.Messages(Sub() f.SAVEBUTTON.PerformClick())
        Assert.Equal({"تم تسجيل بيانات االمورد سابقاً"}, shown)
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM SUPPLIERS WHERE SPLY2 = @p0", name))
    End Sub

    <Fact>
    Public Sub Assets_SaveComputesNetAmount()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAssets)(main.MENU1030)
        Dim name = Unique("اصل")
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        f.TEXT2.Text = name : f.ComboBox1.Text = "مبانى"
        f.DATETIMEPICKER.Value = New Date(2024, 3, 5)
        ' The test expects 900.00 in TEXT5 before Save. That is 1000 less 10 percent of it.
        f.TEXT3.Text = "1000" : f.TEXT4.Text = "10"
        Assert.Equal("900.00", f.TEXT5.Text)
        f.SAVEBUTTON.PerformClick()
        ' The stored net is compared as a number, 900.0, while the screen shows it as text with
        ' two decimals.
        Assert.Equal(900.0, Stored("SELECT ASS7 FROM ASSETS WHERE ASS1 = @p0", serial))
        Assert.Equal(New Date(2024, 3, 5), Stored("SELECT ASS4 FROM ASSETS WHERE ASS1 = @p0", serial))
        Assert.Equal(name, f.TEXT2.Text)
        ' Only the date part is compared, because the picker's Value may carry a time of day.
        Assert.Equal(New Date(2024, 3, 5), f.DATETIMEPICKER.Value.Date)
    End Sub

    <Fact>
    Public Sub IncomeMenu_ComputesAndSaves()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts3)(main.MENU1028)
        ' IMNU1 is cast to int so MAX compares numbers. Compared as text, "9" would sort after
        ' "10" and the next serial would be wrong.
        Dim serial = CInt(Stored("SELECT COALESCE(MAX(CAST(IMNU1 AS int)), 0) + 1 FROM INCOMEMENU"))
        f.TEXT1.Text = serial
        f.TEXT2.Text = "1000" : f.TEXT3.Text = "600" : f.TEXT5.Text = "50" : f.TEXT6.Text = "30" : f.TEXT7.Text = "20"
        f.TEXT9.Text = "10" : f.TEXT10.Text = "5" : f.TEXT11.Text = "5" : f.TEXT14.Text = "30" : f.TEXT16.Text = "50"
        ' The total is computed as the fields are typed, so it is already in TEXT17 before Save.
        Assert.Equal("300.00", f.TEXT17.Text)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal("300.00", Stored("SELECT IMNU17 FROM INCOMEMENU WHERE IMNU1 = @p0", serial))
    End Sub

    <Fact>
    Public Sub GeneralBalance_ComputesAndSaves()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts4)(main.MENU1029)
        ' The same numeric cast as for INCOMEMENU is used to find the next free GBLN1.
        Dim serial = CInt(Stored("SELECT COALESCE(MAX(CAST(GBLN1 AS int)), 0) + 1 FROM GENERALBALANCE"))
        f.TEXT1.Text = serial
        f.TEXT2.Text = "100" : f.TEXT3.Text = "10" : f.TEXT8.Text = "7"
        ' From 100 and 10 the screen shows 90.00, which is 100 less 10.
        Assert.Equal("90.00", f.TEXT11.Text)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal("90.00", Stored("SELECT GBLN11 FROM GENERALBALANCE WHERE GBLN1 = @p0", serial))
        f.TEXT9.Text = "3"
        f.EDITBUTTON.PerformClick()
        ' With 7 already typed in TEXT8 and 3 now in TEXT9, Edit stores 10.00 in GBLN12. That
        ' equals 7 plus 3.
        Assert.Equal("10.00", Stored("SELECT GBLN12 FROM GENERALBALANCE WHERE GBLN1 = @p0", serial))
    End Sub

    <Fact>
    Public Sub BankMoves_BalanceCarriesOver()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmBanks1)(main.MENU1020)
        ' A unique account name keeps earlier runs' moves out of the balance that is carried over,
        ' so the first move's previous balance is 0.
        Dim account = Unique("ح")
        f.ADDBUTTON.PerformClick()
        Dim first = f.TEXT1.Text
        f.ComboBox1.Text = "ايداع" : f.ComboBox3.Text = account : f.ComboBox4.Text = "بنك مصر"
        f.TEXT5.Text = "100"
        ' With no earlier balance, a deposit of 100 leaves 100.00.
        Assert.Equal("100.00", f.TEXT6.Text)
        f.SAVEBUTTON.PerformClick()
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        f.ComboBox1.Text = "صرف"
        ' Pick, not typing, because the carried-over balance is loaded by the selection change. A
        ' withdrawal of 30 from the 100 brought into TEXT3 leaves 70.00.
        Pick(f.ComboBox3, account)
        Assert.Equal("100", f.TEXT3.Text)
        f.TEXT4.Text = "30"
        Assert.Equal("70.00", f.TEXT6.Text)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal("70.00", Stored("SELECT BNK10 FROM BANKS WHERE BNK1 = @p0", serial))
        ' the account's first move has nothing before it
        f.TEXT1.Text = first
        Pick(f.ComboBox3, account)
        Assert.Equal("0", f.TEXT3.Text)
    End Sub

    <Fact>
    Public Sub BanksSearch_ListsTheBanksMoves()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmBanks1)(main.MENU1020)
        Dim bank = Unique("بنك")
        f.ADDBUTTON.PerformClick()
        f.DATETIMEPICKER1.Value = New Date(2024, 5, 6)
        f.ComboBox1.Text = "ايداع" : f.ComboBox3.Text = "1" : f.ComboBox4.Text = bank : f.TEXT5.Text = "5"
        f.SAVEBUTTON.PerformClick()
        Dim s = Open(Of frmBanks2)(main.MENU1021)
        ' An empty bank name must stop the search with its message before any query is run.
        s.ComboBox1.Text = ""
        Dim shown = Screens.Messages(Sub() s.SEARCHBUTTON.PerformClick())
        Assert.Equal({"من فضلك حدد اسم البنك  الذى تبحث عنه"}, shown)
        Pick(s.ComboBox1, bank)
        ' The saved move is dated the 6th of May, inside the range from the 1st to the 6th, so
        ' exactly one row comes back.
        s.DateTimePicker1.Value = New Date(2024, 5, 1) : s.DateTimePicker2.Value = New Date(2024, 5, 6)
        s.SEARCHBUTTON.PerformClick()
        Assert.Equal(1, CType(s.DataGridView1.DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub Cashier_BalanceCarriesOver()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmBanks5)(main.MENU1024)
        f.ADDBUTTON.PerformClick()
        ' The cashier's balance is shared by all runs, so the test works from whatever TEXT3 shows
        ' rather than from a fixed number.
        Dim before = Val(f.TEXT3.Text)
        f.ComboBox1.Text = "ايداع" : f.TEXT4.Text = "50"
        f.SAVEBUTTON.PerformClick()
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        ' The next move must open on the previous balance plus the 50 deposited. The 20 withdrawn
        ' then leaves before + 30 stored in CSH9.
        Assert.Equal(before + 50, Val(f.TEXT3.Text))
        f.ComboBox1.Text = "صرف" : f.TEXT5.Text = "20"
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(before + 30, Val(Stored("SELECT CSH9 FROM CASHIER WHERE CSH1 = @p0", serial)))
    End Sub

    <Fact>
    Public Sub CustomerMoves_BalanceCarriesOverToTheCustomer()
        Dim name = Unique("عميل")
        Dim other = Unique("عميل")
        For Each customer In {name, other}
            ' Each customer gets the next CMS1 and a starting balance of 0 in CMS10. Both are done
            ' in one INSERT…SELECT, so no separate read of MAX is needed.
            Stored("INSERT INTO CUSTOMERS (CMS1, CMS2, CMS10) SELECT COALESCE(MAX(CMS1), 0) + 1, @p0, 0 FROM CUSTOMERS", customer)
        Next
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers2)(main.MENU1015)
        f.ADDBUTTON.PerformClick()
        Pick(f.ComboBox1, name)
        f.ComboBox2.Text = "فاتورة مبيعات" : f.TEXT4.Text = "200"
        f.SAVEBUTTON.PerformClick()
        f.ADDBUTTON.PerformClick()
        Pick(f.ComboBox1, name)
        Assert.Equal("200", f.TEXT3.Text)
        ' Picking the other customer must show that customer's own balance of 0, not the 200 of
        ' the first. The switch back then reloads 200.
        Pick(f.ComboBox1, other)
        Assert.Equal("0", f.TEXT3.Text)
        Pick(f.ComboBox1, name)
        Dim serial = f.TEXT1.Text
        f.TEXT5.Text = "50"
        ' A payment of 50 against the carried 200 gives 150.00, and Save writes that balance to
        ' the customer's CMS10.
        Assert.Equal("150.00", f.TEXT6.Text)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(150.0, Stored("SELECT CMS10 FROM CUSTOMERS WHERE CMS2 = @p0", name))
        ' an earlier amount edited, the balance button carries it into the later entry and the customer
        f.PREVIOUSBUTTON.PerformClick()
        f.TEXT4.Text = "300"
        f.EDITBUTTON.PerformClick()
        ' The first entry is now 300 instead of 200. The balance button recomputes the later entry
        ' from it: 300 − 50 = 250 in CMV12. The count of 2 checks that no new row was added.
        f.BALANCEBUTTON.PerformClick()
        Assert.Equal(250.0, CDbl(Stored("SELECT CMV12 FROM CUSTOMERSMOVE WHERE CMV1 = @p0", serial)))
        Assert.Equal(2, Stored("SELECT COUNT(*) FROM CUSTOMERSMOVE WHERE CMV2 = @p0", name))
    End Sub

    <Fact>
    Public Sub SupplierMoves_BalanceCarriesOverToTheSupplier()
        Dim name = Unique("مورد")
        Dim other = Unique("مورد")
        For Each supplier In {name, other}
            ' The suppliers get their starting row the same way as the customers above, with 0 in
            ' SPLY10.
            Stored("INSERT INTO SUPPLIERS (SPLY1, SPLY2, SPLY10) SELECT COALESCE(MAX(SPLY1), 0) + 1, @p0, 0 FROM SUPPLIERS", supplier)
        Next
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmSupplies4)(main.MENU1019)
        f.ADDBUTTON.PerformClick()
        Pick(f.ComboBox1, name)
        f.TEXT5.Text = "300"
        f.SAVEBUTTON.PerformClick()
        f.ADDBUTTON.PerformClick()
        Pick(f.ComboBox1, name)
        Assert.Equal("300", f.TEXT3.Text)
        Pick(f.ComboBox1, other)
        Assert.Equal("0", f.TEXT3.Text)
        Pick(f.ComboBox1, name)
        Dim serial = f.TEXT1.Text
        f.TEXT4.Text = "100"
        ' 300 carried over, less 100 paid, gives 200.00. Save writes the same figure to SPLY10.
        Assert.Equal("200.00", f.TEXT6.Text)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(200.0, Stored("SELECT SPLY10 FROM SUPPLIERS WHERE SPLY2 = @p0", name))
        ' an earlier amount edited, the balance button carries it into the later entry and the supplier
        f.PREVIOUSBUTTON.PerformClick()
        f.TEXT5.Text = "400"
        f.EDITBUTTON.PerformClick()
        f.BALANCEBUTTON.PerformClick()
        ' The first entry is raised to 400, so the balance button makes the later one 400 − 100 =
        ' 300 in SMOV12. SUPPLIERSMOVE still holds only the two rows.
        Assert.Equal(300.0, CDbl(Stored("SELECT SMOV12 FROM SUPPLIERSMOVE WHERE SMOV1 = @p0", serial)))
        Assert.Equal(2, Stored("SELECT COUNT(*) FROM SUPPLIERSMOVE WHERE SMOV2 = @p0", name))
    End Sub

    <Fact>
    Public Sub SalesInvoice_TotalsAndAmountInWords()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers5)(main.MENU1013)
        ' The invoice number SLS2 is chosen here as the largest one plus 1, and EnterNumber types
        ' it. The screen's serial SLS1 is separate, as the last assertion shows.
        Dim number = CInt(Stored("SELECT COALESCE(MAX(SLS2), 0) + 1 FROM SALES"))
        f.ADDBUTTON.PerformClick()
        f.DATETIMEPICKER.Value = New Date(2024, 7, 8)
        EnterNumber(f.TEXT2, number, f.TEXT3)
        Assert.Equal(New Date(2024, 7, 8), Stored("SELECT SLS3 FROM SALES WHERE SLS2 = @p0", number))
        ' two lines: an item whose code brings its price 100, 3 of it less 10 percent; and 50 x 2
        Dim code = Unique("T")
        ' SKITM5 holds the code and SKITM4 the price of 100. Typing the code into column 2 must
        ' bring 100 into column 3, as the assertion below checks.
        Stored("INSERT INTO STOCKSITEMS (SKITM1, SKITM4, SKITM5, SKITM8) SELECT COALESCE(MAX(SKITM1), 0) + 1, 100, @p0, 1 FROM STOCKSITEMS", code)
        TypeLine(f.DataGridView1, "0", "1", "2", code, "4", "3", "5", "10")
        Assert.Equal(100.0, f.DataGridView1(3, 0).Value)
        ' The two lines total 3 × 100 less 10 percent, which is 270, plus 2 × 50, which is 100.
        ' That makes the 370 in TEXT4 and TEXT19 and the amount in words.
        TypeLine(f.DataGridView1, "0", "2", "3", "50", "4", "2", "5", "0")
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(2, Stored("SELECT COUNT(*) FROM SALESITEMS WHERE SLS2 = @p0", number))
        Assert.Equal("370", f.TEXT4.Text)
        Assert.Equal("370.00", f.TEXT19.Text)
        ' TrimEnd is applied because the words are followed by trailing spaces on the screen.
        Assert.Equal("ثلاثمائة وسبعون جنيها فقط لاغير", f.TEXT20.Text.TrimEnd())
        ' Three rows are the two typed lines plus the grid's empty new-row line.
        Assert.Equal(3, f.DataGridView1.Rows.Count)
        Assert.Equal({"370", "370.00", "ثلاثمائة وسبعون جنيها فقط لاغير"}, {Stored("SELECT SLS6 FROM SALES WHERE SLS2 = @p0", number), Stored("SELECT SLS21 FROM SALES WHERE SLS2 = @p0", number), Stored("SELECT SLS22 FROM SALES WHERE SLS2 = @p0", number)})
        ' a line removed leaves the file with Save
        RemoveLine(f.DataGridView1, 1)
        f.SAVEBUTTON.PerformClick()
        ' After RemoveLine takes away the second line, Save must delete its row in SALESITEMS too,
        ' leaving one.
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM SALESITEMS WHERE SLS2 = @p0", number))
        ' leaving the number box of a stored invoice keeps what was typed
        f.TEXT3.Text = "فاتورة معدلة"
        ' The number is typed again for an invoice that already exists. That must not reload the
        ' header over the description just typed.
        EnterNumber(f.TEXT2, number, f.TEXT3)
        Assert.Equal("فاتورة معدلة", f.TEXT3.Text)
        ' an invoice added after an earlier one was deleted takes a serial of its own
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number + 1, f.TEXT3)
        f.PREVIOUSBUTTON.PerformClick()
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        f.ADDBUTTON.PerformClick()
        ' After an earlier invoice is deleted, the next serial must come from MAX(SLS1) + 1. It
        ' must not reuse a number still taken.
        Assert.Equal(CInt(Stored("SELECT MAX(SLS1) FROM SALES")) + 1, CInt(f.TEXT1.Text))
    End Sub

    <Fact>
    Public Sub PurchaseInvoice_TotalsAndSearch()
        Dim supplier = Unique("مورد")
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmSupplies2)(main.MENU1017)
        Dim number = CInt(Stored("SELECT COALESCE(MAX(BUY2), 0) + 1 FROM BUYS"))
        f.ADDBUTTON.PerformClick()
        f.DATETIMEPICKER.Value = New Date(2024, 9, 10)
        f.ComboBox1.Text = supplier
        EnterNumber(f.TEXT2, number, f.TEXT3)
        TypeLine(f.DataGridView1, "0", "1", "3", "20", "4", "5", "5", "0")
        f.TEXT5.Text = "10"
        f.SAVEBUTTON.PerformClick()
        ' 20 × 5 = 100 for the line. With 10 in TEXT5 the invoice shows 90.00, which is 100 less
        ' 10 percent.
        Assert.Equal(100.0, Stored("SELECT BITM5 * BITM6 FROM BUYSITEMS WHERE BUY2 = @p0", number))
        Assert.Equal("90.00", f.TEXT19.Text)
        Assert.Equal("تسعون جنيها فقط لاغير", Stored("SELECT BUY22 FROM BUYS WHERE BUY2 = @p0", number))
        ' a line's quantity edited reaches the file with Save
        f.DataGridView1.CurrentCell = f.DataGridView1(4, 0)
        f.DataGridView1.BeginEdit(True)
        f.DataGridView1.EditingControl.Text = "6"
        ' Moving to the new-row line ends the edit, so the 6 is in the cell before Save. The line
        ' becomes 20 × 6 = 120.
        f.DataGridView1.CurrentCell = f.DataGridView1(0, f.DataGridView1.NewRowIndex)
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(120.0, Stored("SELECT BITM5 * BITM6 FROM BUYSITEMS WHERE BUY2 = @p0", number))
        ' leaving the number box of a stored invoice keeps what was typed
        f.TEXT3.Text = "فاتورة معدلة"
        EnterNumber(f.TEXT2, number, f.TEXT3)
        Assert.Equal("فاتورة معدلة", f.TEXT3.Text)
        Dim s = Open(Of frmSupplies3)(main.MENU1018)
        s.ComboBox1.Text = ""
        Assert.Equal({"من فضلك  حدد المورد  الذى تبحث عنه"}, Screens.Messages(Sub() s.SEARCHBUTTON.PerformClick()))
        ' The supplier as stored: Mono's combo may complete the typed name to a listed one.
        s.ComboBox1.Text = CStr(Stored("SELECT BUY5 FROM BUYS WHERE BUY2 = @p0", number))
        s.DateTimePicker1.Value = New Date(2024, 9, 1) : s.DateTimePicker2.Value = New Date(2024, 9, 10)
        s.SEARCHBUTTON.PerformClick()
        Dim found = CType(s.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow).Single()
        ' The found row carries the number, the 120 and the total 108.00. That is 120 less the
        ' same 10 percent.
        Assert.Equal({CObj(number), "120", "108.00"}, {found(1), found(4), found(5)})
        ' an invoice added after an earlier one was deleted takes a serial of its own
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number + 1, f.TEXT3)
        f.PREVIOUSBUTTON.PerformClick()
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        f.ADDBUTTON.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(BUY1) FROM BUYS")) + 1, CInt(f.TEXT1.Text))
    End Sub

    <Fact>
    Public Sub JournalEntry_UnbalancedIsFlagged()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts2)(main.MENU1026)
        Dim number = CInt(Stored("SELECT COALESCE(MAX(MOV2), 0) + 1 FROM MOVES"))
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number, f.TEXT3)
        ' Leaving the number box already wrote the MOVES header, before any lines or Save.
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM MOVES WHERE MOV2 = @p0", number))
        f.TEXT3.Text = "قيد"
        TypeLine(f.DataGridView1, "0", "1", "2", "101", "3", "100", "4", "0")
        TypeLine(f.DataGridView1, "0", "2", "2", "201", "3", "0", "4", "60")
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(2, Stored("SELECT COUNT(*) FROM MOVESDATA WHERE MOV2 = @p0", number))
        ' The debit total is 100 and the credit total 60, from the two typed lines.
        Assert.Equal("100", f.TEXT7.Text)
        Assert.Equal("60", f.TEXT8.Text)
        Assert.Equal({"قيد", "100"}, {Stored("SELECT MOV4 FROM MOVES WHERE MOV2 = @p0", number), Stored("SELECT MOV8 FROM MOVES WHERE MOV2 = @p0", number)})
        ' leaving the number box of a stored entry keeps what was typed
        f.TEXT3.Text = "قيد معدل"
        EnterNumber(f.TEXT2, number, f.TEXT3)
        Assert.Equal("قيد معدل", f.TEXT3.Text)
        ' a line added and one removed reach the file with Edit
        TypeLine(f.DataGridView1, "0", "3", "2", "301", "3", "0", "4", "10")
        RemoveLine(f.DataGridView1, 0)
        Dim shown = Screens.Messages(Sub() f.EDITBUTTON.PerformClick())
        Assert.Equal({"اجمالى الطرف المدين لايساوى اجمالى الطرف الدائن"}, shown)
        Assert.Equal({2, 70}, {CInt(Stored("SELECT COUNT(*) FROM MOVESDATA WHERE MOV2 = @p0", number)), CInt(Stored("SELECT SUM(MOVD6) FROM MOVESDATA WHERE MOV2 = @p0", number))})
        ' a header that can't be stored is shown, and what was typed stays
        f.ADDBUTTON.PerformClick()
        ' "a" in the serial box makes the header impossible to store. Leaving the number box must
        ' show one message and keep the typed description.
        f.TEXT1.Text = "a" : f.TEXT3.Text = "قيد"
        Assert.Single(Screens.Messages(Sub() EnterNumber(f.TEXT2, number + 1, f.TEXT3)))
        Assert.Equal("قيد", f.TEXT3.Text)
        ' an entry added after an earlier one was deleted takes a serial of its own
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number + 1, f.TEXT3)
        f.PREVIOUSBUTTON.PerformClick()
        ' PREVIOUS must land on the entry numbered number before the delete, so the delete below
        ' removes that entry and its MOVESDATA lines.
        Assert.Equal(CStr(number), f.TEXT2.Text)
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        Assert.Equal(0, Stored("SELECT COUNT(*) FROM MOVESDATA WHERE MOV2 = @p0", number))
        f.ADDBUTTON.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(MOV1) FROM MOVES")) + 1, CInt(f.TEXT1.Text))
    End Sub

    <Fact>
    Public Sub JournalEntry_ReopenedShowsAndKeepsItsDate()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts2)(main.MENU1026)
        Dim number = CInt(Stored("SELECT COALESCE(MAX(MOV2), 0) + 1 FROM MOVES"))
        f.ADDBUTTON.PerformClick()
        ' The date is set before the number is entered, because leaving the number box is what
        ' stores the header with this date.
        f.DATETIMEPICKER.Value = New Date(2026, 6, 20)
        EnterNumber(f.TEXT2, number, f.TEXT3)
        f.Close()
        f = Open(Of frmAccounts2)(main.MENU1026)
        ' LAST loads the newest entry, which is the one stored above. Its date must come back from
        ' MOV3, and Edit must write the same date again.
        f.LASTBUTTON.PerformClick()
        Assert.Equal(New Date(2026, 6, 20), f.DATETIMEPICKER.Value.Date)
        f.EDITBUTTON.PerformClick()
        Assert.Equal(New Date(2026, 6, 20), CDate(Stored("SELECT MOV3 FROM MOVES WHERE MOV2 = @p0", number)).Date)
    End Sub

    <Fact>
    Public Sub LetterOfCredit_TotalAndSearchLists()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmBanks3)(main.MENU1022)
        Dim number = CInt(Stored("SELECT COALESCE(MAX(LOC2), 0) + 1 FROM LETTEROFCREDITS"))
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number, f.TEXT3)
        ' One line of 25 × 4 = 100. With 2 in TEXT7 and 1 in TEXT15, the total shown and stored in
        ' LOC24 is expected to be 202.00.
        TypeLine(f.DataGridView1, "0", "1", "3", "25", "4", "4", "5", "0")
        f.TEXT7.Text = "2" : f.TEXT15.Text = "1"
        f.SAVEBUTTON.PerformClick()
        Assert.Equal("202.00", f.TEXT20.Text)
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM LETTEROFCREDITSITEMS WHERE LOC2 = @p0", number))
        Assert.Equal("202.00", Stored("SELECT LOC24 FROM LETTEROFCREDITS WHERE LOC2 = @p0", number))
        ' a line added reaches the file with Edit
        TypeLine(f.DataGridView1, "0", "2", "3", "10", "4", "1", "5", "0")
        f.EDITBUTTON.PerformClick()
        Assert.Equal(2, Stored("SELECT COUNT(*) FROM LETTEROFCREDITSITEMS WHERE LOC2 = @p0", number))
        ' leaving the number box of a stored letter keeps what was typed
        f.TEXT3.Text = "اعتماد معدل"
        EnterNumber(f.TEXT2, number, f.TEXT3)
        Assert.Equal("اعتماد معدل", f.TEXT3.Text)
        Dim s = Open(Of frmBanks4)(main.MENU1023)
        ' The letter's number must appear in the search screen's list, so that list is filled from
        ' LETTEROFCREDITS when the screen opens.
        Assert.NotEqual(-1, s.ComboBox1.FindStringExact(CStr(number)))
        ' the search by item keeps to the period its heading names
        s.RadioButton4.Checked = True : s.ComboBox4.Text = "1"
        s.DateTimePicker1.Value = New Date(2026, 9, 1) : s.DateTimePicker2.Value = New Date(2026, 9, 30)
        s.SEARCHPRINTBUTTON.PerformClick()
        Dim shown = Application.OpenForms.OfType(Of frmPrint).Last().CrystalReportViewer1.ShownText
        ' The report's selection must combine the chosen period on LOC3 with the item filter on
        ' LITM3. The expected text is compared exactly, spacing included.
        Assert.Contains("{LETTEROFCREDITS.LOC3} in DateTime (2026, 09, 01, 00, 00, 000) to DateTime (2026, 09, 30, 00, 00, 00)AND {LETTEROFCREDITSITEMS.LITM3} Like'1'", shown)
        ' a letter that can't be stored is shown
        f.ADDBUTTON.PerformClick()
        ' As with the journal entry, "a" as the serial makes storing fail. Exactly one message is
        ' expected.
        f.TEXT1.Text = "a"
        Assert.Single(Screens.Messages(Sub() EnterNumber(f.TEXT2, number + 1, f.TEXT3)))
        ' a letter added after an earlier one was deleted takes a serial of its own
        f.ADDBUTTON.PerformClick()
        EnterNumber(f.TEXT2, number + 1, f.TEXT3)
        ' Save is clicked before moving back, so that the new letter exists when the earlier one
        ' is deleted. The next ADD then has to skip past it.
        f.SAVEBUTTON.PerformClick()
        f.PREVIOUSBUTTON.PerformClick()
        Assert.Equal(CStr(number), f.TEXT2.Text)
        Answered(DialogResult.Yes, Sub() f.DELETEBUTTON.PerformClick())
        f.ADDBUTTON.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(LOC1) FROM LETTEROFCREDITS")) + 1, CInt(f.TEXT1.Text))
    End Sub

    <Fact>
    Public Sub SignIn_WrongPassword_IsRefused()
        Dim f As New frmLogin
        ' The form is shown directly rather than through SignIn, because a refused sign-in opens
        ' no frmMain for SignIn to return.
        f.Show()
        f.TEXT1.Text = "admin" : f.TEXT2.Text = "wrong"
        Assert.Equal({"اسم المستخدم او كلمة المرور غير صحيحة"}, Screens.Messages(Sub() f.OKBUTTON.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of frmMain))
    End Sub

    <Fact>
    Public Sub AccountsTree_DuplicateName_IsRefused()
        Dim name = Unique("حساب")
        ' The duplicate is placed straight into ACCOUNTSTREE, so the screen meets a name it has
        ' never saved itself.
        Stored("INSERT INTO ACCOUNTSTREE (ACC1, ACC2) SELECT COALESCE(MAX(ACC1), 0) + 1, @p0 FROM ACCOUNTSTREE", name)
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmAccounts1)(main.MENU1025)
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name
        ' The message is the same text as the other screens use for a name already recorded. The
        ' COUNT checks that the screen added no second row.
        Assert.Equal({"تم تسجيل بيانات المستخدم سابقاً"}, Screens.Messages(Sub() f.SAVEBUTTON.PerformClick()))
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM ACCOUNTSTREE WHERE ACC2 = @p0", name))
    End Sub

    <Fact>
    Public Sub SalesEmployees_DuplicateName_IsRefused()
        Dim name = Unique("مندوب")
        ' The name is placed directly in SALESEMPLOYEES, as with the accounts tree above, before
        ' the screen is opened.
        Stored("INSERT INTO SALESEMPLOYEES (SEMP1, SEMP2) SELECT COALESCE(MAX(SEMP1), 0) + 1, @p0 FROM SALESEMPLOYEES", name)
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCustomers3)(main.MENU1011)
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name
        Assert.Equal({"تم تسجيل بيانات المستخدم سابقاً"}, Screens.Messages(Sub() f.SAVEBUTTON.PerformClick()))
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM SALESEMPLOYEES WHERE SEMP2 = @p0", name))
    End Sub

    <Fact>
    Public Sub Telephone_DuplicateName_IsRefused_AndEmptySearchAsksForIt()
        Dim name = Unique("هاتف")
        ' The TELEPHONE row is inserted directly, so the duplicate check must read the table, not
        ' just the tree.
        Stored("INSERT INTO TELEPHONE (TEL1, TEL2) SELECT COALESCE(MAX(TEL1), 0) + 1, @p0 FROM TELEPHONE", name)
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmCall1)(main.MENU1003)
        f.ADDBUTTON.PerformClick()
        f.TEXT2.Text = name
        Assert.Equal({"تم تسجيل بيانات المستخدم سابقاً"}, Screens.Messages(Sub() f.SAVEBUTTON.PerformClick()))
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM TELEPHONE WHERE TEL2 = @p0", name))
        Dim s = Open(Of frmCall2)(main.MENU1004)
        s.RadioButton1.Checked = True
        ' With the name option chosen and an empty name, the search must ask for it instead of
        ' listing everything.
        s.ComboBox1.Text = ""
        Assert.Equal({"من فضلك ادخل الاسم  الذى تبحث عنه"}, Screens.Messages(Sub() s.SEARCHBUTTON.PerformClick()))
    End Sub

    <Fact>
    Public Sub BankBalances_CarryAnEditedAmountForward()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmBanks1)(main.MENU1020)
        Dim account = Unique("ح")
        f.ADDBUTTON.PerformClick()
        f.ComboBox1.Text = "ايداع" : f.ComboBox3.Text = account : f.TEXT5.Text = "100"
        f.SAVEBUTTON.PerformClick()
        f.ADDBUTTON.PerformClick()
        Dim serial = f.TEXT1.Text
        ' Here the previous balance is typed into TEXT3 rather than loaded by Pick. The later
        ' balance button must still recompute it from the earlier move.
        f.ComboBox1.Text = "صرف" : f.ComboBox3.Text = account : f.TEXT3.Text = "100" : f.TEXT4.Text = "30"
        f.SAVEBUTTON.PerformClick()
        f.PREVIOUSBUTTON.PerformClick()
        f.TEXT5.Text = "200"
        f.EDITBUTTON.PerformClick()
        ' Edit alone changes only the first move. It is the balance button that carries the 200
        ' into the second move's BNK7 and makes BNK10 200 − 30 = 170.00.
        f.BALANCEBUTTON.PerformClick()
        Assert.Equal("200", Stored("SELECT BNK7 FROM BANKS WHERE BNK1 = @p0", serial))
        Assert.Equal("170.00", Stored("SELECT BNK10 FROM BANKS WHERE BNK1 = @p0", serial))
    End Sub
End Class
