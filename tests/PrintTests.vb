Imports Xunit

''' <summary>Print jobs: the formula and headings each builds from its screen reach frmPrint's viewer.</summary>
Public Class PrintTests
    <Fact>
    Public Sub MohasebS_PhoneSearch_PrintsByName()
        ' Each test fills a screen's controls, clicks PRINTBUTTON and reads the newest frmPrint
        ' viewer's text.
        Dim f As New MohasebS.frmCall2
        f.Show()
        f.RadioButton1.Checked = True
        ' The apostrophe checks that the name reaches the selection formula with the quote doubled
        ' inside its single-quoted string.
        f.ComboBox1.Text = "Mona O'Hara"
        f.PRINTBUTTON.PerformClick()
        ' Last() picks the most recently opened frmPrint, since earlier tests may leave others
        ' open.
        Dim shown = Application.OpenForms.OfType(Of MohasebS.frmPrint).Last().CrystalReportViewer1.ShownText
        Assert.Contains("Report: rptCall", shown)
        Assert.Contains("{TELEPHONE.TEL2} like 'Mona O''Hara'", shown)
        Assert.Contains("database RALLANIA", shown)
    End Sub

    <Fact>
    Public Sub MohasebA_Cashier_PrintsPeriod()
        Dim f As New MohasebA.frmBanks3
        f.Show()
        f.DateTimePicker1.Value = New Date(2026, 9, 1) : f.DateTimePicker1.Checked = True
        f.DateTimePicker2.Value = New Date(2026, 9, 30) : f.DateTimePicker2.Checked = True
        f.PRINTBUTTON.PerformClick()
        Dim shown = Application.OpenForms.OfType(Of MohasebA.frmPrint).Last().CrystalReportViewer1.ShownText
        ' The formula and the heading are matched as literal text, so the date formatting of both
        ' bounds must match exactly, with the day first in the Arabic heading.
        Assert.Contains("{CASHIER.OPERATIONDATE} in DateTime (2026, 09, 01, 00, 00, 000) to DateTime (2026, 09, 30, 00, 00, 00)", shown)
        Assert.Contains("خلال الفترة من01 - 09 - 2026 الى 30 - 09 - 2026", shown)
    End Sub

    <Fact>
    Public Sub MohasebS_AccountSearch_EmptyNameIsAsked()
        Dim f As New MohasebS.frmAccounts1
        f.Show()
        f.RadioButton1.Checked = True
        f.ComboBox5.Text = ""
        ' Counting frmPrint forms before the click shows that an empty name opens no print screen.
        Dim before = Application.OpenForms.OfType(Of MohasebS.frmPrint).Count()
        Dim shown = Screens.Messages(Sub() f.PRINTBUTTON.PerformClick())
        Assert.Equal({"من فضلك ادخل اسم الحساب  الذى تبحث عنه"}, shown)
        Assert.Equal(before, Application.OpenForms.OfType(Of MohasebS.frmPrint).Count())
    End Sub
End Class
