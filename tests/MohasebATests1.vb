Imports Xunit

''' <summary>
''' MohasebA's screens for customers, purchases, venders, banks, letters of credit and the cashier,
''' opened and used as a signed-in user does; "stored" is checked on a newly opened screen.
''' </summary>
Public Class MohasebATests1
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts by signing in as admin
    ''' through the login screen. The login must leave a frmMain open, because Last() throws when
    ''' there is none. That window is disposed at once, and each test then opens its screens itself.
    ''' </summary>
    Public Sub New()
        Dim f As New MohasebA.frmLOGIN
        f.Show()
        f.TEXT1.Text = "admin" : f.TEXT2.Text = "admin"
        f.OKBUTTON.PerformClick()
        Application.OpenForms.OfType(Of MohasebA.frmMain).Last().Dispose()
    End Sub

    ''' <summary>Opens a combo box's list and picks the item with this text, as with the mouse.</summary>
    Private Shared Sub Pick(ByVal combo As ComboBox, ByVal item As String)
        ' The list is opened around the selection so the combo takes it as a choice from the list.
        ' IndexOf gives -1 for text that is not in the list, and that leaves nothing selected
        ' instead of throwing.
        combo.DroppedDown = True
        combo.SelectedIndex = combo.Items.IndexOf(item)
        combo.DroppedDown = False
    End Sub

    ''' <summary>Runs SQL on the tests' MOHASEB.mdb and returns the first value.</summary>
    Private Shared Function Stored(ByVal sql As String) As Object
        ' The tests' data file is read as SQLite despite its .mdb name, and ExecuteScalar gives
        ' the first column of the first row. Callers take MAX over CAST(CODE AS INTEGER) so that
        ' codes compare as numbers, which ranks 10 above 9.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb")), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, c)
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Steps on with the screen's next button until found() holds or the records end.</summary>
    Private Shared Function Seek(ByVal nextButton As Control, ByVal found As Func(Of Boolean)) As Boolean
        ' found() is checked before the first click, so the record the screen opens on counts. A
        ' disabled next button means the last record was passed without a match, and False is
        ' returned.
        Do Until found()
            If Not nextButton.Enabled Then Return False
            ' The cast is needed because Control has no PerformClick, and a next button of any
            ' other type makes it throw.
            CType(nextButton, PinkieControls.ButtonXP).PerformClick()
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Disposing the screen after the save makes each later check open a fresh screen, so it sees
    ''' what was stored rather than what was typed.
    ''' </summary>
    Private Shared Sub AddCustomer(ByVal name As String)
        Dim f As New MohasebA.frmCustomers1
        f.Show()
        f.btnAdd.PerformClick()
        f.FIELDS(1).Text = name
        f.FIELDS(2).Text = "Cairo"
        f.btnUpdate.PerformClick()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Customers_SavedCustomer_IsThereOnReopening()
        AddCustomer("Cust A1")
        AddCustomer("Cust A2")
        Dim f As New MohasebA.frmCustomers1
        f.Show()
        ' The second search goes on from Cust A1, so it passes only if Cust A2 comes after it in
        ' the screen's order. Field 9 is the balance that the move tests read, and it is 0 for a
        ' new customer.
        Assert.True(Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "Cust A1"))
        Assert.True(Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "Cust A2"))
        Assert.Equal({"Cairo", "0"}, {f.FIELDS(2).Text, f.FIELDS(9).Text})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Customers_EditThenDelete_ReachTheFile()
        AddCustomer("Cust B1")
        Dim f As New MohasebA.frmCustomers1
        f.Show()
        Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "Cust B1")
        f.FIELDS(5).Text = "555"
        f.btnUpdate.PerformClick()
        f.Dispose()
        f = New MohasebA.frmCustomers1
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "Cust B1"))
        Assert.Equal("555", f.FIELDS(5).Text)
        ' The screen is reopened after the delete, and Seek returning False shows that the record
        ' is gone from the file.
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.Dispose()
        f = New MohasebA.frmCustomers1
        f.Show()
        Assert.False(Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "Cust B1"))
        f.Dispose()
    End Sub

    ''' <summary>Adds a customer move; returns its previous and current balance.</summary>
    Private Shared Function AddMove(ByVal f As MohasebA.frmCustomers2, ByVal name As String, ByVal debit As String, ByVal credit As String) As Double()
        ' After the save, editNOTES shows the move's previous balance and TextBox1 its current
        ' one. Val turns an empty box into 0.
        f.btnAdd.PerformClick()
        Pick(f.ComboBox2, name)
        f.editDEBIT.Text = debit
        f.editCREDIT.Text = credit
        f.btnUpdate.PerformClick()
        Return {Val(f.editNOTES.Text), Val(f.TextBox1.Text)}
    End Function

    <Fact>
    Public Sub CustomerMoves_BalanceCarriesOnAndReachesTheCustomer()
        AddCustomer("Cust C1")
        Dim f As New MohasebA.frmCustomers2
        f.Show()
        ' A customer's balance is the previous one plus debit less credit: 0 + 100 = 100, then 100
        ' - 30 = 70. The customer screen's field 9 ends at 70 too.
        Assert.Equal({0.0, 100.0}, AddMove(f, "Cust C1", "100", "0"))
        Assert.Equal({100.0, 70.0}, AddMove(f, "Cust C1", "0", "30"))
        f.Dispose()
        f = New MohasebA.frmCustomers2
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox2.Text = "Cust C1" AndAlso Val(f.TextBox1.Text) = 70))
        f.Dispose()
        Dim c As New MohasebA.frmCustomers1
        c.Show()
        Seek(c.btnNavNext, Function() c.FIELDS(1).Text = "Cust C1")
        Assert.Equal(70.0, Val(c.FIELDS(9).Text))
        c.Dispose()
    End Sub

    <Fact>
    Public Sub CustomerMoves_PreviousBalance_CountsCodesAsNumbers()
        ' From code 10 on, earlier moves are those with codes 1 to 9, not those sorting before "10".
        AddCustomer("Cust D1")
        Dim f As New MohasebA.frmCustomers2
        f.Show()
        Dim moves As Double
        Dim shown As Double()
        ' Each move debits 1, so the nth move of the new customer shows n - 1 and n. The loop
        ' stops once a move gets code 11 or more. With codes 1 to 11, code 11 as text sorts after
        ' only 1 and 10, so a text comparison would show 2 and 3 rather than 10 and 11.
        Do
            shown = AddMove(f, "Cust D1", "1", "0")
            moves += 1
        Loop While Val(f.editCODE.Text) < 11
        Assert.Equal({moves - 1, moves}, shown)
        ' a record added after an earlier one was deleted takes a code of its own
        AddMove(f, "Cust D1", "1", "0")
        ' Stepping back one record before deleting keeps the highest code in the table. With codes
        ' 1 to 12 and 11 deleted, a code taken from the record count would repeat 12, while the
        ' assert wants 13.
        f.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM TRANSACTIONCUSTOMERS")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CustomerMoves_Review_CarriesAnEditedMoveThrough()
        AddCustomer("Cust E1")
        Dim f As New MohasebA.frmCustomers2
        f.Show()
        AddMove(f, "Cust E1", "100", "0")
        AddMove(f, "Cust E1", "200", "0")
        f.Dispose()
        f = New MohasebA.frmCustomers2
        f.Show()
        ' The first Cust E1 move found is the earlier one, debit 100, and it is changed to 10.
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox2.Text = "Cust E1"))
        f.editDEBIT.Text = "10"
        f.btnUpdate.PerformClick()
        ' the earlier move saved, the customer keeps the balance of the latest one until the review
        Assert.Equal(300.0, CDbl(Stored("SELECT CUSTOMERNOWBALANCE FROM CUSTOMERS WHERE CUSTOMERNAME = 'Cust E1'")))
        ' The review recomputes the moves in order: 10, then 10 + 200 = 210. The later move and
        ' the customer then show 210.
        f.REVIEWBUTTON.PerformClick()
        f.Dispose()
        f = New MohasebA.frmCustomers2
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox2.Text = "Cust E1" AndAlso f.editDEBIT.Text = "200"))
        Assert.Equal({10.0, 210.0}, {Val(f.editNOTES.Text), Val(f.TextBox1.Text)})
        f.Dispose()
        Dim c As New MohasebA.frmCustomers1
        c.Show()
        Seek(c.btnNavNext, Function() c.FIELDS(1).Text = "Cust E1")
        Assert.Equal(210.0, Val(c.FIELDS(9).Text))
        c.Dispose()
    End Sub

    Private Shared Sub AddVender(ByVal name As String)
        Dim f As New MohasebA.frmSuppliers3
        f.Show()
        f.btnAdd.PerformClick()
        f.editVENDERNAME.Text = name
        f.btnUpdate.PerformClick()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Venders_SavedVender_IsThereOnReopening()
        AddVender("Vend A1")
        Dim f As New MohasebA.frmSuppliers3
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.editVENDERNAME.Text = "Vend A1"))
        ' On this screen editNOTES holds the vender's balance: 0 for a new vender, and 300 in the
        ' move test below.
        Assert.Equal("0", f.editNOTES.Text)
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.editVENDERNAME.Text = "Vend A2" : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM VENDERS")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub VenderMoves_MoveIsStoredWithTheVendersBalance()
        AddVender("Vend B1")
        Dim f As New MohasebA.frmSuppliers4
        f.Show()
        f.btnAdd.PerformClick()
        Pick(f.ComboBox2, "Vend B1")
        f.editCREDIT.Text = "500"
        f.btnUpdate.PerformClick()
        f.btnAdd.PerformClick()
        Pick(f.ComboBox2, "Vend B1")
        f.editDEBIT.Text = "200"
        f.btnUpdate.PerformClick()
        f.Dispose()
        f = New MohasebA.frmSuppliers4
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox2.Text = "Vend B1" AndAlso f.editDEBIT.Text = "200"))
        ' For a vender the credit adds and the debit takes off, the reverse of a customer: 500,
        ' then 500 - 200 = 300.
        Assert.Equal({500.0, 300.0}, {Val(f.editNOTES.Text), Val(f.TextBox1.Text)})
        f.Dispose()
        Dim v As New MohasebA.frmSuppliers3
        v.Show()
        Seek(v.btnNavNext, Function() v.editVENDERNAME.Text = "Vend B1")
        Assert.Equal(300.0, Val(v.editNOTES.Text))
        v.Dispose()
        ' the earlier move saved again, the vender keeps the balance of the latest one
        f = New MohasebA.frmSuppliers4
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox2.Text = "Vend B1" AndAlso f.editCREDIT.Text = "500"))
        ' Changing the earlier move from 500 to 600 leaves the vender at 300, the balance of the
        ' later move.
        f.editCREDIT.Text = "600"
        f.btnUpdate.PerformClick()
        Assert.Equal(300.0, CDbl(Stored("SELECT VENDARNOWBALANCE FROM VENDERS WHERE VENDERNAME = 'Vend B1'")))
        f.Dispose()
        ' a record added after an earlier one was deleted takes a code of its own
        f = New MohasebA.frmSuppliers4
        f.Show()
        f.btnAdd.PerformClick()
        Pick(f.ComboBox2, "Vend B1") : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM TRANSACTIONVENDERS")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Purchases_InvoiceWithLines_IsStoredAndListedForSearch()
        Dim f As New MohasebA.frmSuppliers1
        f.Show()
        f.btnAdd.PerformClick()
        f.FIELDS(1).Text = "PI-1"
        f.FIELDS(3).Text = "Vend C1"
        ' The invoice header is saved before its lines are added, and saved again once the lines
        ' and rates are filled in.
        f.btnUpdate.PerformClick()
        f.btnAddLine.PerformClick()
        f.btnAddLine.PerformClick()
        Dim line = f.DataGridView1.Rows(0)
        ' Cells 2 to 5 are the item, price, quantity and an amount taken off the line: 50 × 4 =
        ' 200 and 100 × 1 - 20 = 80.
        line.Cells(2).Value = "Paper" : line.Cells(3).Value = 50.0 : line.Cells(4).Value = 4.0
        line = f.DataGridView1.Rows(1)
        line.Cells(2).Value = "Ink" : line.Cells(3).Value = 100.0 : line.Cells(4).Value = 1.0 : line.Cells(5).Value = 20.0
        ' rates: discount 10, sales tax 10, discount tax 1 (taken off a purchase), workers' fund 5 per thousand; stamp 3
        f.FIELDS(6).Text = "10" : f.FIELDS(9).Text = "10" : f.FIELDS(11).Text = "1" : f.FIELDS(15).Text = "5" : f.FIELDS(19).Text = "3"
        f.btnUpdate.PerformClick()
        f.Dispose()
        f = New MohasebA.frmSuppliers1
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.FIELDS(1).Text = "PI-1"))
        Assert.Equal("Vend C1", f.FIELDS(3).Text)
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' These are cells 2 to 6 of the first line as the grid formats them. The empty amount-off
        ' cell gives an empty string, and cell 6 holds the line total, 200.
        Assert.Equal({"Paper", "50", "4", "", "200"}, f.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell).Skip(2).Take(5).Select(Function(c) CStr(c.FormattedValue)))
        f.Dispose()
        ' lines 200 + 80; less 28 is 252; less 1.26 and 2.52, plus 25.20 and 3
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb")), cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT SUBTOTAL, NETINVOICE, SUMTOTALS, WORDCHR FROM PURCHASES WHERE PINVOICENUMBER = 'PI-1'", c)
            c.Open()
            Dim stored = cmd.ExecuteReader()
            stored.Read()
            Assert.Equal({280.0, 252.0, 276.42}, {stored(0), stored(1), stored(2)})
            ' WORDCHR must hold the same Arabic wording of 276.42 that Module1.CALSATRO gives for
            ' EGYPT.
            Assert.Equal(MohasebS.Module1.CALSATRO(276.42D, "EGYPT"), stored(3))
        End Using
        Dim s As New MohasebA.frmSuppliers2
        s.Show()
        Assert.Contains("PI-1", s.ComboBox3.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Assert.Contains("Paper", s.ComboBox6.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        s.Dispose()
    End Sub

    ''' <summary>Adds a bank operation; returns its previous and current balance.</summary>
    Private Shared Function AddOperation(ByVal bank As String, ByVal account As String, ByVal kind As String, ByVal amount As String, ByVal day As Date) As Double()
        Dim f As New MohasebA.frmBanks1
        f.Show()
        f.btnAdd.PerformClick()
        f.ComboBox1.Text = bank
        Pick(f.ComboBox3, kind)
        f.editOPERATIONDATE.Value = day
        ' An account already in the list is picked, and an account not yet listed is typed in.
        If f.ComboBox4.Items.Contains(account) Then Pick(f.ComboBox4, account) Else f.ComboBox4.Text = account
        ' The kind ايداع goes in as credit and any other kind as debit. 1000 in, then 300 out,
        ' gives balances of 1000 and 700.
        If kind = "ايداع" Then f.editCREDIT.Text = amount Else f.editDEBIT.Text = amount
        f.btnUpdate.PerformClick()
        ' Assigning to the function name lets the form be disposed after both values are read.
        AddOperation = {Val(f.TextBox1.Text), Val(f.editNOWBALANCE.Text)}
        f.Dispose()
    End Function

    <Fact>
    Public Sub Banks_Operations_CarryTheAccountsBalance()
        Assert.Equal({0.0, 1000.0}, AddOperation("Bank A", "A-100", "ايداع", "1000", #3/1/2024#))
        Assert.Equal({1000.0, 700.0}, AddOperation("Bank A", "A-100", "صرف", "300", #3/2/2024#))
        Dim f As New MohasebA.frmBanks1
        f.Show()
        Assert.True(Seek(f.btnNavNext, Function() f.ComboBox4.Text = "A-100" AndAlso f.ComboBox3.Text = "صرف"))
        ' The date box reads year first, then month and day.
        Assert.Equal({"Bank A", "300", "700", "2024/03/02"}, {f.ComboBox1.Text, f.editDEBIT.Text, f.editNOWBALANCE.Text, f.editOPERATIONDATE.Text})
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.ComboBox1.Text = "Bank A" : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM BANKS")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BanksSearch_ListsTheBanksMovesBetweenTheDates()
        AddOperation("Bank B", "B-1", "ايداع", "50", #4/1/2024#)
        AddOperation("Bank B", "B-1", "ايداع", "60", #4/10/2024#)
        AddOperation("Bank B", "B-1", "ايداع", "70", #5/1/2024#)
        Dim f As New MohasebA.frmBanks2
        f.Show()
        f.DateTimePicker1.Value = #4/1/2024#
        f.DateTimePicker2.Value = #4/10/2024#
        ' Searching before a bank is picked must show exactly this one message.
        Assert.Equal({"من فضلك حدد اسم البنك  الذى تبحث عنه"}, Screens.Messages(Sub() f.SEARCHBUTTON.PerformClick()))
        Pick(f.ComboBox1, "Bank B")
        f.SEARCHBUTTON.PerformClick()
        ' Both ends of the range count, so the operations on the first and last day (50 and 60)
        ' are listed and the later one (70) is not. Cell 8 holds the amount.
        Assert.Equal({"50", "60"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(8).FormattedValue)))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cashier_BalanceCarriesFromOperationToOperation()
        Dim f As New MohasebA.frmBanks3
        f.Show()
        ' Cashier records left by other tests would shift every balance. So each balance is taken
        ' relative to the previous balance of the first operation added here.
        Dim start As Double
        Dim shown As New List(Of Double)
        For Each op In {({"ايداع", "100"}), ({"ايداع", "40"}), ({"صرف", "30"})}
            f.btnAdd.PerformClick()
            If shown.Count = 0 Then start = Val(f.editPREVIOUSBALANCE.Text)
            Pick(f.ComboBox3, op(0))
            ' On this screen a deposit goes in as debit and a withdrawal as credit, the reverse of
            ' the bank screen. Relative to the start this gives 100, then 100 + 40 = 140, then 140
            ' - 30 = 110.
            If op(0) = "ايداع" Then f.editDEBIT.Text = op(1) Else f.editCREDIT.Text = op(1)
            f.btnUpdate.PerformClick()
            shown.Add(Val(f.editNOWBALANCE.Text) - start)
        Next
        f.Dispose()
        Assert.Equal({100.0, 140.0, 110.0}, shown)
        f = New MohasebA.frmBanks3
        f.Show()
        ' btnLast shows the newest operation, the withdrawal of 30, with 140 before it and 110
        ' after it.
        f.btnLast.PerformClick()
        Assert.Equal({"صرف", "30"}, {f.ComboBox3.Text, f.editCREDIT.Text})
        Assert.Equal({140.0, 110.0}, {Val(f.editPREVIOUSBALANCE.Text) - start, Val(f.editNOWBALANCE.Text) - start})
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        Pick(f.ComboBox3, "ايداع") : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM CASHIER")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub LettersOfCredit_TotalsComeFromTheLines()
        Dim f As New MohasebA.frmBanks4
        f.Show()
        f.btnAdd.PerformClick()
        f.editLOCNUMBER.Text = "LC-1"
        f.editLOCCURRENCYRATE.Text = "15.5"
        f.editLOCPSALES.Text = "10"
        f.editLOCPCOMINDS.Text = "5"
        f.editLOCCHARGEBANK.Text = "100"
        f.btnUpdate.PerformClick()
        ' a line of the grid: 4 at 50 less 10 percent
        Dim lines = f.BindingContext(f.grdLETTEROFCREDITSCATEGORIES.DataSource, f.grdLETTEROFCREDITSCATEGORIES.DataMember)
        lines.AddNew()
        Dim line = CType(lines.Current, DataRowView)
        line("CATEGORYNAME") = "Steel" : line("UNITPRICE") = 50 : line("QUANTITY") = 4 : line("DISCOUNT") = 10
        lines.EndCurrentEdit()
        f.btnUpdate.PerformClick()
        f.Dispose()
        f = New MohasebA.frmBanks4
        f.Show()
        ' Worked through: 4 × 50 = 200 less 10 percent is 180. Then 180 × 15.5 = 2790, sales tax
        ' is 10 percent of that (279) and industrial tax 5 percent (139.5). The total is 2790 +
        ' 139.5 + 100 = 3029.5, and adding 279 gives 3308.5.
        Assert.True(Seek(f.btnNavNext, Function() f.editLOCNUMBER.Text = "LC-1"))
        ' value 180 * 15.5, sales tax 10 and industrial tax 5 percent of it, total value + industrial
        ' tax + bank charge, grand total that + sales tax
        Assert.Equal({180.0, 2790.0, 279.0, 3029.5, 3308.5}, {f.editSUBTOTAL, f.editLOCVALUEEGYPTION, f.editLOCSALESTAX, f.editLOCTOTAL, f.editLOCSUMTOTAL}.Select(Function(t) Val(t.Text)))
        f.Dispose()
        Dim s As New MohasebA.frmBanks5
        s.Show()
        Assert.Contains("LC-1", s.ComboBox3.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Assert.Contains("Steel", s.ComboBox4.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        ' the search by item keeps to the period its heading names
        s.RadioButton4.Checked = True : s.ComboBox4.Text = "Steel"
        s.DateTimePicker1.Value = New Date(2026, 9, 1) : s.DateTimePicker2.Value = New Date(2026, 9, 30)
        ' The search opens a frmPrint, and the text its viewer shows must carry the record
        ' selection: the date range on LOCDATE joined to the item name.
        s.SEARCHANDPRINTBUTTON.PerformClick()
        Dim shown = Application.OpenForms.OfType(Of MohasebA.frmPrint).Last().CrystalReportViewer1.ShownText
        Assert.Contains("{LETTEROFCREDITS.LOCDATE} in DateTime (2026, 09, 01, 00, 00, 000) to DateTime (2026, 09, 30, 00, 00, 00)AND {LETTEROFCREDITSCATEGORIES.CATEGORYNAME} Like'Steel'", shown)
        s.Dispose()
    End Sub

    <Fact>
    Public Sub LettersOfCredit_FirstLetter_ShowsItsLinesInTheGrid()
        ' a file without letters: the screen opens with no letter for its grid to show lines of
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb")), cmd As New Mono.Data.Sqlite.SqliteCommand("DELETE FROM LETTEROFCREDITS", c)
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim f As New MohasebA.frmBanks4
        f.Show()
        f.btnAdd.PerformClick()
        f.editLOCNUMBER.Text = "LC-0"
        f.btnUpdate.PerformClick()
        Dim lines = f.BindingContext(f.grdLETTEROFCREDITSCATEGORIES.DataSource, f.grdLETTEROFCREDITSCATEGORIES.DataMember)
        lines.AddNew()
        CType(lines.Current, DataRowView)("CATEGORYNAME") = "Wire"
        lines.EndCurrentEdit()
        f.btnUpdate.PerformClick()
        ' The grid must show the first letter's new line at once, without the screen being
        ' reopened.
        Assert.Equal("Wire", f.grdLETTEROFCREDITSCATEGORIES(0, 1))
        ' a record added after an earlier one was deleted takes a code of its own
        f.btnAdd.PerformClick()
        f.editLOCNUMBER.Text = "LC-00" : f.btnUpdate.PerformClick()
        f.btnNavPrev.PerformClick()
        ' Stepping back must reach LC-0, so the delete removes the earlier letter and LC-00 keeps
        ' the highest code.
        Assert.Equal("LC-0", f.editLOCNUMBER.Text)
        Answered(DialogResult.Yes, Sub() f.btnDelete.PerformClick())
        f.btnAdd.PerformClick()
        Assert.Equal(CInt(Stored("SELECT MAX(CAST(CODE AS INTEGER)) FROM LETTEROFCREDITS")) + 1, CInt(f.editCODE.Text))
        f.Dispose()
    End Sub
End Class
