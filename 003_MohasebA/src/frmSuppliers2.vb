' Lets the user choose one of five purchase searches and opens the matching Crystal report in a
' new print form. On load, four combo boxes are filled with the distinct values of purchase and
' category columns, each read through the shared DataSet. Each radio button enables at most one
' combo. The search button then checks the inputs for the checked option, points a freshly created
' report at MOHASEB.mdb beside the executable, and sets the report's selection formula. For date
' searches it also sets the period caption before showing the report.
Imports System.Data.OleDb

Public Class frmSuppliers2
    ''' <summary>
    ''' The connection is never opened here. OleDbDataAdapter.Fill opens a closed connection itself
    ''' and closes it again afterwards.
    ''' </summary>
    Dim con As New OleDbConnection(constring)
    ''' <summary>
    ''' Shared by all four FILLCOMBO methods. Each one clears the tables before filling, so
    ''' Tables(0) always holds the latest query's rows. Each method must finish reading before the
    ''' next one clears them.
    ''' </summary>
    Dim DS As New DataSet
    ''' <summary>
    ''' Each click replaces the reports with new ones, so an open viewer keeps its own. rpt1 serves
    ''' both the invoice and order-number searches, and rpt2 serves both the supplier and
    ''' all-purchases searches.
    ''' </summary>
    Dim rpt1 As New rptSuppliers1
    ''' <summary>
    ''' Here rpt2 is an rptSuppliers3 and rpt3 is an rptSuppliers2.
    ''' </summary>
    Dim rpt2 As New rptSuppliers3
    ''' <summary>
    ''' Serves only the category search (RadioButton2).
    ''' </summary>
    Dim rpt3 As New rptSuppliers2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Appends each distinct VENDERNAME to ComboBox5 for the supplier search. Existing items are
    ''' not removed first.
    ''' </summary>
    Private Sub FILLCOMBO5()
        On Error Resume Next
        Dim SQL As String
        SQL = "SELECT DISTINCT VENDERNAME FROM PURCHASES"
        Dim da As New OleDbDataAdapter(SQL, con)
        DS.Tables.Clear()
        da.Fill(DS)
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ComboBox5.Items.Add(DS.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox6 with distinct category names for the category search. It follows the same
    ''' clear, fill and copy steps as the other FILLCOMBO methods.
    ''' </summary>
    Private Sub FILLCOMBO6()
        On Error Resume Next
        Dim SQL As String
        SQL = "SELECT DISTINCT CATEGORYNAME FROM PURCHASESCATEGORIES"
        Dim da As New OleDbDataAdapter(SQL, con)
        DS.Tables.Clear()
        da.Fill(DS)
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ComboBox6.Items.Add(DS.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox3 with distinct purchase invoice numbers for the invoice search.
    ''' </summary>
    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim SQL As String
        SQL = "SELECT DISTINCT PINVOICENUMBER FROM PURCHASES"
        Dim da As New OleDbDataAdapter(SQL, con)
        DS.Tables.Clear()
        da.Fill(DS)
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ComboBox3.Items.Add(DS.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox4 with distinct order numbers. The search still re-parses whatever text the
    ''' user leaves in the box.
    ''' </summary>
    Private Sub FILLCOMBO4()
        On Error Resume Next
        Dim SQL As String
        SQL = "SELECT DISTINCT ORDERNUMBER FROM PURCHASES"
        Dim da As New OleDbDataAdapter(SQL, con)
        DS.Tables.Clear()
        da.Fill(DS)
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ComboBox4.Items.Add(DS.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub frmPURCHASESEARCHANDPRINT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The fills run one after another because each one clears and reuses DS.
        Call FILLCOMBO3()
        Call FILLCOMBO4()
        Call FILLCOMBO5()
        Call FILLCOMBO6()
    End Sub

    ''' <summary>
    ''' Each radio click enables only the combo its search reads, so only one criterion can be
    ''' edited at a time.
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
    ''' The all-purchases search needs only the two date pickers, so every combo is disabled.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' New report objects are created on every click. The option branches below are tested in
    ''' order, and each one ends with Exit Sub, so at most one report is shown. If no option is
    ''' checked, nothing happens.
    ''' </summary>
    Private Sub SEARCHANDPRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHANDPRINTBUTTON.Click
        Dim frmprint As New frmPrint
        rpt1 = New rptSuppliers1
        rpt2 = New rptSuppliers3
        rpt3 = New rptSuppliers2
        Dim txtExpression1 As String
        Dim txtExpression2 As String
        ' Builds the comma-separated arguments for the formula's DateTime(year, month, day, hour,
        ' minute, second). The zeros are copied as literal text, so both range ends fall at
        ' midnight of the chosen days. Month and day come out as two digits, e.g. 03 and 05.
        txtExpression1 = Format((DateTimePicker1.Value), "yyy, MM, dd, 00, 00, 000")
        txtExpression2 = Format((DateTimePicker2.Value), "yyy, MM, dd, 00, 00, 00")
        Dim sectionx As CrystalDecisions.CrystalReports.Engine.TextObject ' - for change heder ' - and below 
        ' From here on, a failing step is skipped and execution continues. For example, a report
        ' without the expected text object still gets shown.
        On Error Resume Next
        If Me.RadioButton1.Checked = True Then
            If Len(ComboBox3.Text) = 0 Then
                MessageBox.Show("من فضلك حدد رقم الفاتورة  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            Else
                ' Points each of the report's first three tables at the database file in the
                ' application folder. This means the report reads the same file the form queried.
                rpt1.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt1.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt1.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
                'change between sigle and double quotes for string
                rpt1.RecordSelectionFormula = "{PURCHASES.PINVOICENUMBER} like '" & Replace(ComboBox3.Text, "'", "''") & "'"
                frmprint.CrystalReportViewer1.ReportSource = rpt1
                frmprint.CrystalReportViewer1.RefreshReport()
                frmprint.Show()
                Exit Sub

            End If
        End If
        If Me.RadioButton2.Checked = True Then
            If Len(ComboBox6.Text) = 0 Then
                MessageBox.Show("من فضلك حدد رقم الصنف  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox6.Focus()
                Exit Sub
            ElseIf Me.DateTimePicker1.Checked = False And Me.DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                rpt3.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt3.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt3.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
                ' Combines the date range with an exact category-name match. Quotes in the name
                ' are doubled as in the invoice search.
                rpt3.RecordSelectionFormula = "{PURCHASES.INVOICEDATE} in DateTime (" & txtExpression1 & ") to DateTime (" & txtExpression2 & ")" & "AND {PURCHASESCATEGORIES.CATEGORYNAME} like '" & Replace(ComboBox6.Text, "'", "''") & "'"
                ' Replaces the header text object Text8 with the chosen period, written as day -
                ' month - year.
                sectionx = rpt3.Section1.ReportObjects.Item("Text8")
                sectionx.Text = "خلال الفترة من" & Format(Me.DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(Me.DateTimePicker2.Value, "dd - MM - yyyy")
                frmprint.CrystalReportViewer1.ReportSource = rpt3
                frmprint.CrystalReportViewer1.RefreshReport()
                frmprint.Show()
                Exit Sub
            End If
        End If
        If Me.RadioButton3.Checked = True Then
            If Len(ComboBox5.Text) = 0 Then
                MessageBox.Show("من فضلك  حدد المورد  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            ElseIf Me.DateTimePicker1.Checked = False And Me.DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
                'change between sigle and double quotes for string()
                rpt2.RecordSelectionFormula = "{PURCHASES.INVOICEDATE} in DateTime (" & txtExpression1 & ") to DateTime (" & txtExpression2 & ")" & "AND {PURCHASES.VENDERNAME} like '" & Replace(ComboBox5.Text, "'", "''") & "'"
                ' In rpt2 the period caption is the object named Text7, not Text8.
                sectionx = rpt2.Section1.ReportObjects.Item("Text7")
                sectionx.Text = "خلال الفترة من" & Format(Me.DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(Me.DateTimePicker2.Value, "dd - MM - yyyy")
                frmprint.CrystalReportViewer1.ReportSource = rpt2
                frmprint.CrystalReportViewer1.RefreshReport()
                frmprint.Show()
                Exit Sub

            End If
        End If
        If Me.RadioButton4.Checked = True Then
            Dim ordNum As Decimal
            ' Because of OrElse, TryParse runs only on non-empty text. Text such as "A1" gets the
            ' same prompt as an empty box. Parsing uses the current culture, so under a
            ' comma-decimal culture "1,5" becomes 1.5 and is written as 1.5.
            If Len(ComboBox4.Text) = 0 OrElse Not Decimal.TryParse(ComboBox4.Text, ordNum) Then
                MessageBox.Show("من فضلك حدد رقم الأذن  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox4.Focus()
                Exit Sub

            Else
                ' The order-number search reuses rpt1 with the same table locations as the invoice
                ' search. Only its formula differs.
                rpt1.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt1.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt1.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
                ' The text is parsed as a number and written in invariant form, so the formula
                ' compares it as a number.
                rpt1.RecordSelectionFormula = "{PURCHASES.ORDERNUMBER} = " & ordNum.ToString(System.Globalization.CultureInfo.InvariantCulture)
                frmprint.CrystalReportViewer1.ReportSource = rpt1
                frmprint.CrystalReportViewer1.RefreshReport()
                frmprint.Show()
                Exit Sub

            End If
        End If
        ' Lists all purchases in the period with no name filter, using the same report and caption
        ' object as the supplier search.
        If Me.RadioButton5.Checked = True Then
            If Me.DateTimePicker1.Checked = False And Me.DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
                rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
                ' The formula holds only the date range, so every invoice dated between the two
                ' midnights is selected.
                rpt2.RecordSelectionFormula = "{PURCHASES.INVOICEDATE} in DateTime (" & txtExpression1 & ")" & " to DateTime (" & txtExpression2 & ")"
                sectionx = rpt2.Section1.ReportObjects.Item("Text7")
                sectionx.Text = "خلال الفترة من" & Format(Me.DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(Me.DateTimePicker2.Value, "dd - MM - yyyy")
                frmprint.CrystalReportViewer1.ReportSource = rpt2
                frmprint.CrystalReportViewer1.RefreshReport()
                frmprint.Show()
                Exit Sub
            End If
        End If
    End Sub
End Class
