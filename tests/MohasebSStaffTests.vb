Imports Xunit
Imports MohasebS

''' <summary>
''' MohasebS's stock items, overtime and salaries screens and its employees' prints, through its
''' menus after signing in (the helpers are MohasebSTests').
''' </summary>
Partial Public Class MohasebSTests

    <Fact>
    Public Sub StockItems_PickedInSalesAndPurchaseLines_DuplicateCodeRefused()
        Dim main = SignIn("admin", "admin")
        Dim f = Open(Of frmStocks2)(main.MENU1009)
        Dim item = Unique("8")
        Dim name = Unique("صنف")
        f.ADDBUTTON.PerformClick()
        ' FIELDS(3) is the item code and FIELDS(4) the item name. FIELDS(5) to FIELDS(7) give 10 ×
        ' 25 = 250, less 20% = 200 for SKITM9.
        f.FIELDS(3).Text = item : f.FIELDS(4).Text = name
        f.FIELDS(5).Text = "10" : f.FIELDS(6).Text = "25" : f.FIELDS(7).Text = "20"
        f.SAVEBUTTON.PerformClick()
        Assert.Equal(200.0, Stored("SELECT SKITM9 FROM STOCKSITEMS WHERE SKITM5 = @p0", name))
        ' SKITM12 stores the signed-in user.
        Assert.Equal("admin", Stored("SELECT SKITM12 FROM STOCKSITEMS WHERE SKITM5 = @p0", name))
        f.ADDBUTTON.PerformClick()
        f.FIELDS(3).Text = item : f.FIELDS(4).Text = Unique("صنف")
        ' Here the duplicate item code is refused by the save itself, with one message.
        Assert.Equal({"تم تسجيل بيانات الصنف سابقاً"}, Screens.Messages(Sub() f.SAVEBUTTON.PerformClick()))
        Assert.Equal(1, Stored("SELECT COUNT(*) FROM STOCKSITEMS WHERE SKITM4 = @p0", CDbl(item)))
        Dim s = Open(Of frmCustomers5)(main.MENU1013)
        s.ADDBUTTON.PerformClick()
        ' The sales number is the stored maximum of SLS2 plus one.
        EnterNumber(s.TEXT2, CInt(Stored("SELECT COALESCE(MAX(SLS2), 0) + 1 FROM SALES")), s.TEXT3)
        TypeLine(s.DataGridView1, "0", "1", "2", name)
        ' Typing the item's name in a sales line fills cell 3 with the stored item code and cell 4
        ' with 20, the value given in FIELDS(7).
        Assert.Equal({CDbl(item), 20.0}, {s.DataGridView1(3, 0).Value, s.DataGridView1(4, 0).Value})
        Dim b = Open(Of frmSupplies2)(main.MENU1017)
        b.ADDBUTTON.PerformClick()
        EnterNumber(b.TEXT2, CInt(Stored("SELECT COALESCE(MAX(BUY2), 0) + 1 FROM BUYS")), b.TEXT3)
        TypeLine(b.DataGridView1, "0", "1", "2", name)
        ' A purchase line picks the item up the same way.
        Assert.Equal({CDbl(item), 20.0}, {b.DataGridView1(3, 0).Value, b.DataGridView1(4, 0).Value})
    End Sub

    <Fact>
    Public Sub OvertimeAndSalaries_OfAnEmployee_StoreComputedAmounts_SalaryFound()
        Dim main = SignIn("admin", "admin")
        Dim name = Unique("موظف")
        Dim e = Open(Of frmEmployees1)(main.MENU1031)
        ' The employee is saved first so that the overtime and salaries screens can pick it.
        e.ADDBUTTON.PerformClick()
        e.FIELDS(1).Text = name
        e.SAVEBUTTON.PerformClick()
        Dim o = Open(Of frmEmployees3)(main.MENU1033)
        o.ADDBUTTON.PerformClick()
        Dim code = o.FIELDS(0).Text
        Pick(o.FIELDS(1), name)
        o.FIELDS(2).Text = "يناير" : o.FIELDS(5).Text = "8"
        ' An end time of 18:30 with an 8-hour work day in FIELDS(5) is stored as 2.5 extra hours
        ' in EXW7.
        CObj(o.FIELDS(4)).Value = Today.AddHours(18.5)
        o.SAVEBUTTON.PerformClick()
        Assert.Equal(2.5, Stored("SELECT EXW7 FROM EXTRAWORK WHERE EXW1 = @p0", code))
        Assert.Equal({name, "admin"}, {Stored("SELECT EXW2 FROM EXTRAWORK WHERE EXW1 = @p0", code), Stored("SELECT EXW8 FROM EXTRAWORK WHERE EXW1 = @p0", code)})
        Dim f = Open(Of frmEmployees4)(main.MENU1034)
        f.ADDBUTTON.PerformClick()
        code = f.FIELDS(0).Text
        Pick(f.FIELDS(1), name)
        f.FIELDS(2).Text = "يناير"
        ' FIELDS(3) is the basic salary, FIELDS(8) the extra hours, FIELDS(4) the bonus percent
        ' and FIELDS(17) the work tax.
        f.FIELDS(3).Text = "2100" : f.FIELDS(8).Text = "10" : f.FIELDS(4).Text = "10" : f.FIELDS(17).Text = "50"
        f.SAVEBUTTON.PerformClick()
        ' overtime 100, bonus 210: variable 310; insurance 294 + 34.1 = 328.1; net 2100 + 310 - 328.1 - 50
        Assert.Equal("2031.9", f.FIELDS(23).Text)
        Assert.Equal({310.0, 328.1, 2031.9}, {Stored("SELECT SAL16 FROM SALARIES WHERE SAL1 = @p0", code), Stored("SELECT SAL17 FROM SALARIES WHERE SAL1 = @p0", code), Stored("SELECT SAL24 FROM SALARIES WHERE SAL1 = @p0", code)})
        Dim s = Open(Of frmEmployees5)(main.MENU1035)
        s.ComboBox1.Text = name
        s.SEARCHBUTTON.PerformClick()
        Assert.Equal(2031.9, CType(s.DataGridView1.DataSource, DataTable).Rows(0)("صافى المرتب"))
    End Sub

    <Fact>
    Public Sub EmployeesOvertimeAndSalariesPrints_CarryTheFormula_EmptySearchIsAsked()
        Dim main = SignIn("admin", "admin")
        Dim e = Open(Of frmEmployees2)(main.MENU1032)
        Dim o = Open(Of frmEmployees3)(main.MENU1033)
        Dim s = Open(Of frmEmployees5)(main.MENU1035)
        ' All three search boxes are emptied, so each print is refused, in the order clicked.
        e.ComboBox1.Text = "" : o.COMBOMONTHSEARCH.Text = "" : s.ComboBox1.Text = ""
        Assert.Equal({"من فضلك ادخل اسم الموظف  الذى تبحث عنه", "من فضلك ادخل اسم الشهر", "من فضلك ادخل اسم الموظف  الذى تبحث عنه"},
                     Screens.Messages(Sub()
                                          e.PRINTBUTTON.PerformClick() : o.PRINTBUTTON.PerformClick() : s.PRINTBUTTON.PerformClick()
                                      End Sub))
        ' No refused print opens a print screen.
        Assert.Empty(Application.OpenForms.OfType(Of frmPrint))
        ' The name contains an apostrophe, and the formulas below show it doubled inside the
        ' quoted like value.
        e.ComboBox1.Text = "Mona O'Hara"
        o.COMBOMONTHSEARCH.Text = "يناير" : o.ComboBox1.Text = "Mona O'Hara"
        s.ComboBox1.Text = "Mona O'Hara"
        e.PRINTBUTTON.PerformClick() : o.PRINTBUTTON.PerformClick() : s.PRINTBUTTON.PerformClick()
        ' The viewers' texts are taken in the order the screens were opened: employees, overtime,
        ' salaries.
        Dim shown = Application.OpenForms.OfType(Of frmPrint).Select(Function(p) p.CrystalReportViewer1.ShownText).ToList()
        Assert.Contains("Report: rptEmployees13", shown(0))
        Assert.Contains("{EMPLOYEES.EMP2} like 'Mona O''Hara'", shown(0))
        Assert.Contains("Report: rptEmployees14", shown(1))
        Assert.Contains("{EXTRAWORK.EXW3} like 'يناير' AND {EXTRAWORK.EXW2} like 'Mona O''Hara'", shown(1))
        Assert.Contains("Report: rptEmployees15", shown(2))
        Assert.Contains("{SALARIES.SAL2} like 'Mona O''Hara'", shown(2))
        Assert.Contains("database RALLANIA", shown(2))
    End Sub

    <Fact>
    Public Sub MohasebAScreen_OpenedInMohasebS_StoresTheSignedInUser()
        MohasebA.Module1.USERNAME = Nothing ' as when MohasebA itself was not signed in
        SignIn("admin", "admin")
        ' MohasebA's frmStocks2 is opened directly after only a MohasebS sign-in, with MohasebA's
        ' user cleared.
        Dim f As New MohasebA.frmStocks2
        f.Show()
        Dim name = Unique("صنف")
        f.btnAdd.PerformClick()
        f.editITEMCODE.Text = Unique("8") : f.editITEMNAME.Text = name
        f.btnUpdate.PerformClick()
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MOHASEB.mdb")),
              cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT USERNAME FROM STOCKSITEMS WHERE ITEMNAME = '" & name & "'", c)
            c.Open()
            ' The admin stored in USERNAME comes from the MohasebS sign-in, since MohasebA's own
            ' user was cleared.
            Assert.Equal("admin", cmd.ExecuteScalar())
        End Using
    End Sub
End Class
