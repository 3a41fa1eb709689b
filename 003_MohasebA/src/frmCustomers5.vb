' Opens a sales report filtered by one of five search modes chosen with radio buttons. On load,
' four helpers fill combo boxes with distinct values read through the shared OleDb connection.
' Each radio button enables only the combo box for its mode, and the fifth disables all of them.
' The search button checks the input for the checked mode, points the report's first three tables
' at the database file in the startup folder, sets a record selection formula, and shows the
' report in a new print form.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmCustomers5
    ''' <summary>
    ''' Each click replaces the report objects with new ones, so an open viewer keeps its own. Each
    ''' branch sets the selection formula before showing the report.
    ''' </summary>
    Dim rpt1 As New rpCustomers3
    Dim rpt2 As New rptCustomers6
    Dim rpt3 As New rptCustomers5
    ''' <summary>
    ''' Shared by all four fill methods; DataAdapter.Fill opens a closed connection itself and
    ''' closes it again afterwards.
    ''' </summary>
    Dim con As New OleDbConnection(constring)

    ''' <summary>
    ''' Appends each distinct customer name from SALES to ComboBox5 in the order the rows come back.
    ''' Items are never cleared, so a second call would add duplicates. On Error Resume Next means a
    ''' failed query shows no message.
    ''' </summary>
    Private Sub FILLCOMBO5()
        On Error Resume Next
        Dim sql As String
        Dim I As Integer
        Dim ds As New DataSet
        sql = "SELECT DISTINCT CUSTOMERNAME FROM SALES"
        Dim da As New OleDbDataAdapter(sql, con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox5.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Fills ComboBox6 with distinct category names for the category-and-date search; it follows
    ''' the same pattern as FILLCOMBO5.
    ''' </summary>
    Private Sub FILLCOMBO6()
        On Error Resume Next
        Dim sql As String
        Dim I As Integer
        Dim ds As New DataSet
        sql = "SELECT DISTINCT CATEGORYNAME FROM SALESCATEGORIES"
        Dim da As New OleDbDataAdapter(sql, con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox6.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox3 with distinct invoice numbers for the invoice search.
    ''' </summary>
    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim sql As String
        Dim I As Integer
        Dim ds As New DataSet
        sql = "SELECT DISTINCT SINVOICENUMBER FROM SALES"
        Dim da As New OleDbDataAdapter(sql, con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox3.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Fills ComboBox4 with distinct order numbers; the order search later requires the chosen text
    ''' to parse as a Decimal.
    ''' </summary>
    Private Sub FILLCOMBO4()
        On Error Resume Next
        Dim sql As String
        Dim I As Integer
        Dim ds As New DataSet
        sql = "SELECT DISTINCT ORDERNUMBER FROM SALES"
        Dim da As New OleDbDataAdapter(sql, con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox4.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub


    ''' <summary>
    ''' Loads every list once, here; since the helpers only append, this is the one place they
    ''' should run.
    ''' </summary>
    Private Sub frmSALESSEARCHANDPRINT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        FILLCOMBO3()
        FILLCOMBO4()
        FILLCOMBO5()
        FILLCOMBO6()
    End Sub

    ''' <summary>
    ''' Invoice mode: only ComboBox3 can be edited. Disabled combos keep their text, but the search
    ''' reads only the combo for the checked mode.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox3.Enabled = True
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = True
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = True
        ComboBox4.Enabled = False

    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = True
    End Sub

    ''' <summary>
    ''' Date-range-only mode needs no combo, so all four are disabled.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Each click builds a new print form, so earlier viewers stay open with their own reports.
    ''' </summary>
    Private Sub SEARCHANDPRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHANDPRINTBUTTON.Click
        Dim frm As New frmPrint
        rpt1 = New rpCustomers3
        rpt2 = New rptCustomers6
        rpt3 = New rptCustomers5
        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Builds the argument list for the report's DateTime function from year, month, day and
        ' literal zero times. For example, 5 March 2024 gives "2024, 03, 05, 00, 00, 000". Both
        ' bounds are midnight, so a sale stamped later than midnight on the end date falls outside
        ' the range.
        Dim fr As String = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        Dim tr As String = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        On Error Resume Next
        ' Invoice mode refuses empty text. Single quotes are doubled in the formula so a quote
        ' typed by the user stays inside the string literal.
        If RadioButton1.Checked = True Then
            If Len(ComboBox3.Text) = 0 Then
                MessageBox.Show("من فضلك حدد رقم الفاتورة  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            End If

            ' Points the report's three tables at MOHASEB.mdb beside the executable, so the report
            ' reads the same file as the form wherever the program is installed.
            rpt1.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.RecordSelectionFormula = "{SALES.SINVOICENUMBER} like '" & Replace(ComboBox3.Text, "'", "''") & "'"

            ' The source is set before RefreshReport and Show, so the viewer opens already holding
            ' the filtered data.
            frm.CrystalReportViewer1.ReportSource = rpt1
            frm.CrystalReportViewer1.RefreshReport()
            frm.Show()

        ElseIf RadioButton2.Checked = True Then
            ' Category mode needs a category name and a date range, and uses the third report.
            If Len(ComboBox6.Text) = 0 Then
                MessageBox.Show("من فضلك حدد رقم الصنف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox6.Focus()
                Exit Sub
            End If
            ' The search stops only when both pickers are unchecked; if one is checked, both Value
            ' properties still form the range.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt3.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt3.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt3.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' Both the date range and the category name must match for a row to be selected.
            rpt3.RecordSelectionFormula = "{SALES.INVOICEDATE} in DateTime (" & fr & ") to DateTime (" & tr & ")" & _
            "AND {SALESCATEGORIES.CATEGORYNAME} like '" & Replace(ComboBox6.Text, "'", "''") & "'"
            ' Writes the chosen period, as dd - MM - yyyy, into the report's Text8 object so the
            ' printout shows the range it covers.
            txt1 = rpt3.Section1.ReportObjects("Text8")
            txt1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            frm.CrystalReportViewer1.ReportSource = rpt3
            frm.CrystalReportViewer1.RefreshReport()
            frm.Show()

        ElseIf RadioButton3.Checked = True Then
            If Len(ComboBox5.Text) = 0 Then
                MessageBox.Show("من فضلك  حدد العميل  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            End If
            ' Customer mode has the same date rule as category mode and uses the second report,
            ' filtered by customer name.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.RecordSelectionFormula = "{SALES.INVOICEDATE} in DateTime (" & fr & ") to DateTime (" & tr & ")" & _
            "AND {SALES.CUSTOMERNAME} like '" & Replace(ComboBox5.Text, "'", "''") & "'"
            ' The second report carries its period caption in Text7 rather than Text8.
            txt1 = rpt2.Section1.ReportObjects("Text7")
            txt1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            frm.CrystalReportViewer1.ReportSource = rpt2
            frm.CrystalReportViewer1.RefreshReport()
            frm.Show()

        ElseIf RadioButton4.Checked = True Then
            Dim ordNum As Decimal
            ' OrElse skips the parse when the text is empty. TryParse reads the current culture
            ' and allows group separators, so "1,500" under en-US becomes 1500 and the formula
            ' gets "= 1500".
            If Len(ComboBox4.Text) = 0 OrElse Not Decimal.TryParse(ComboBox4.Text, ordNum) Then
                MessageBox.Show("من فضلك حدد رقم الأذن  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox4.Focus()
                Exit Sub
            End If

            ' The order search reuses the invoice report, changing only the field it filters on.
            rpt1.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' The text is parsed as a number and written in invariant form, so the formula compares
            ' it as a number.
            rpt1.RecordSelectionFormula = "{SALES.ORDERNUMBER} = " & ordNum.ToString(System.Globalization.CultureInfo.InvariantCulture)
            frm.CrystalReportViewer1.ReportSource = rpt1
            frm.CrystalReportViewer1.RefreshReport()
            frm.Show()


        ElseIf RadioButton5.Checked = True Then
            ' Date-only mode runs the customer report with no customer condition, listing every
            ' sale in the range.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.RecordSelectionFormula = "{SALES.INVOICEDATE} in DateTime (" & fr & ") to DateTime (" & tr & ")"
            ' Uses the same Text7 caption as customer mode, since both modes share the second
            ' report.
            txt1 = rpt2.Section1.ReportObjects("Text7")
            txt1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            frm.CrystalReportViewer1.ReportSource = rpt2
            frm.CrystalReportViewer1.RefreshReport()
            frm.Show()

        End If
    End Sub

End Class
