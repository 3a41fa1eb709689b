' Builds a search-and-print form for letters of credit that fills four lookup combo boxes from the
' database when the form loads. It then opens a Crystal Reports viewer filtered by credit number,
' bank, supplier, category or date range alone. The radio buttons' Click handlers enable only the
' combo box their search reads. The print button checks the radio buttons in order and takes the
' first checked one. That branch validates its input, points the report's tables at MOHASEB.mdb,
' sets the record selection formula and caption, and shows the report in a new frmPrint window.
Imports System.Data.OleDb
Public Class frmBanks5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Shared by the four FILLCOMBO methods and never opened here; OleDbDataAdapter.Fill opens a
    ''' closed connection for the query and closes it again afterwards.
    ''' </summary>
    Dim con As OleDbConnection = New OleDbConnection(constring)
    ''' <summary>
    ''' Each click replaces the three reports with new ones, so an open viewer keeps its own. rpt2
    ''' serves the bank, supplier and date-only searches; each branch sets its selection formula and
    ''' caption.
    ''' </summary>
    Dim rpt1 As New rptBanks4

    Dim rpt2 As New rptBanks5

    ''' <summary>
    ''' Used only by the category search, whose caption object is Text8 rather than the Text9 used
    ''' in rpt2.
    ''' </summary>
    Dim rpt3 As New rptBanks3
    ''' <summary>
    ''' Adds every distinct supplier name to ComboBox5. Items are appended, not replaced, so a
    ''' second call would list each name twice. Under On Error Resume Next, a failed query leaves
    ''' the list empty or partly filled without any message.
    ''' </summary>
    Private Sub FILLCOMBO5()
        On Error Resume Next
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Integer
        Dim SQL As String
        SQL = "SELECT DISTINCT VENDERNAME FROM LETTEROFCREDITS"
        da = New OleDbDataAdapter(SQL, con)
        da.Fill(ds)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox5.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Same pattern as FILLCOMBO5, listing distinct bank names in ComboBox6 for the bank search.
    ''' </summary>
    Private Sub FILLCOMBO6()
        On Error Resume Next
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Integer
        Dim SQL As String
        SQL = "SELECT DISTINCT LOCBANKNAME FROM LETTEROFCREDITS"
        da = New OleDbDataAdapter(SQL, con)
        da.Fill(ds)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox6.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Lists distinct credit numbers in ComboBox3 for the search by number; failures are skipped
    ''' silently as in the other fill methods.
    ''' </summary>
    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim DA As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Integer
        Dim SQL As String
        SQL = "SELECT DISTINCT LOCNUMBER FROM LETTEROFCREDITS"
        DA = New OleDb.OleDbDataAdapter(SQL, con)
        DA.Fill(ds)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox3.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        DA.Dispose()
    End Sub
    ''' <summary>
    ''' Reads the category table rather than LETTEROFCREDITS, filling ComboBox4 for the category
    ''' search.
    ''' </summary>
    Private Sub FILLCOMBO4()
        On Error Resume Next
        Dim DA As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Integer
        Dim SQL As String
        SQL = "SELECT DISTINCT CATEGORYNAME FROM LETTEROFCREDITSCATEGORIES"
        DA = New OleDb.OleDbDataAdapter(SQL, con)
        DA.Fill(ds)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox4.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        DA.Dispose()
    End Sub

    ''' <summary>
    ''' Runs each fill once per form instance, which keeps the lists free of repeats; errors in any
    ''' fill are swallowed, so the form opens even with no database.
    ''' </summary>
    Private Sub frmLOCSEARCHANDPRINT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Call FILLCOMBO3()
        Call FILLCOMBO4()
        Call FILLCOMBO5()
        Call FILLCOMBO6()
    End Sub

    ''' <summary>
    ''' Each radio handler enables only the combo box its branch in SEARCHANDPRINTBUTTON_Click
    ''' reads. These run on Click, so the enabled state before the first click comes from the
    ''' designer settings.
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
    ''' The date-only search needs no combo box, so all four are disabled.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        On Error Resume Next
        ComboBox3.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' A new viewer form and new report objects are created on every click, so earlier viewer
    ''' windows keep showing their own reports. If no radio button is checked, none of the branches
    ''' runs and nothing is shown.
    ''' </summary>
    Private Sub SEARCHANDPRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHANDPRINTBUTTON.Click
        Dim FRM As New frmPrint
        rpt1 = New rptBanks4
        rpt2 = New rptBanks5
        rpt3 = New rptBanks3
        Dim myText As CrystalDecisions.CrystalReports.Engine.TextObject
        ' The custom format yields the six arguments of a Crystal DateTime call, year through
        ' seconds, with the time fixed at zero; for 15 March 2023 it gives "2023, 03, 15, 00, 00,
        ' 000". The range therefore runs from midnight of the first date to midnight of the
        ' second.
        Dim strDate1 As String = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        Dim strDate2 As String = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        ' Placed after the report objects and date strings are built, so errors in those lines
        ' still propagate. From here on, a failing step, such as a missing caption object, is
        ' skipped and the report is still shown.
        On Error Resume Next
        '----------------------------
        If RadioButton1.Checked = True Then
            ' Search by credit number: only the combo text is required and no date range is
            ' applied.
            If Len(ComboBox3.Text) = 0 Then
                System.Windows.Forms.MessageBox.Show("من فضلك حدد رقم الأعتماد  ", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            End If
            ' Overrides the database path stored in the report, so the report reads MOHASEB.mdb
            ' from the program folder; the report is assumed to use at least three tables.
            rpt1.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt1.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' Doubling each single quote keeps the text a valid Crystal string literal, so A'B
            ' becomes 'A''B'. Without wildcard characters in the text, like acts as an exact
            ' match.
            rpt1.RecordSelectionFormula = "{LETTEROFCREDITS.LOCNUMBER} like '" & Replace(ComboBox3.Text, "'", "''") & "'"
            FRM.CrystalReportViewer1.ReportSource = rpt1
            '----------------
            FRM.CrystalReportViewer1.RefreshReport()
            ' Show is non-modal, so the handler returns at once and the viewer stays open
            ' alongside this form.
            FRM.Show()
            '----------------
            Exit Sub
            '----------------------------
        ElseIf RadioButton2.Checked = True Then
            If Len(ComboBox6.Text) = 0 Then
                System.Windows.Forms.MessageBox.Show("من فضلك حدد اسم البنك  الذى تبحث عنه", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                ComboBox6.Focus()
                Exit Sub
            End If
            ' Rejected only when both pickers are unchecked; if either one is checked, the Value
            ' of both pickers goes into the range.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                System.Windows.Forms.MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' Combines the date range with the bank name, with the name quoted the same way as in
            ' the credit-number branch.
            rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOCDATE} in DateTime (" & strDate1 & ") to DateTime (" & strDate2 & ")" & "AND {LETTEROFCREDITS.LOCBANKNAME} like '" & Replace(ComboBox6.Text, "'", "''") & "'"
            ' Writes the period caption into the report's Text9 object, for example "15 - 03 -
            ' 2023" to "20 - 03 - 2023", so the printout shows the range used.
            myText = rpt2.Section1.ReportObjects.Item("Text9")
            myText.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            '----------------
            FRM.CrystalReportViewer1.ReportSource = rpt2
            '----------------
            FRM.CrystalReportViewer1.RefreshReport()
            FRM.Show()
            '----------------
            Exit Sub
            '----------------------------
        ElseIf RadioButton3.Checked = True Then
            ' Supplier search: same steps and report as the bank branch, with the combo text
            ' matched against VENDERNAME instead.
            If Len(ComboBox5.Text) = 0 Then
                System.Windows.Forms.MessageBox.Show("من فضلك  حدد المورد  الذى تبحث عنه", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            End If
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                System.Windows.Forms.MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOCDATE} in DateTime (" & strDate1 & ") to DateTime (" & strDate2 & ")" & "AND {LETTEROFCREDITS.VENDERNAME} like '" & Replace(ComboBox5.Text, "'", "''") & "'"
            '----------------------------
            myText = rpt2.Section1.ReportObjects.Item("Text9")
            myText.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            '----------------
            FRM.CrystalReportViewer1.ReportSource = rpt2
            '----------------
            FRM.CrystalReportViewer1.RefreshReport()
            FRM.Show()
            '----------------
            Exit Sub
            '----------------------------
        ElseIf RadioButton4.Checked = True Then
            ' Category search: only the category text is checked here, and the pickers' current
            ' Values form the date range as they stand.
            If Len(ComboBox4.Text) = 0 Then
                System.Windows.Forms.MessageBox.Show("من فضلك حدد اسم الصنف  ", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                ComboBox4.Focus()
                Exit Sub
            End If
            '----------------------------
            rpt3.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' The report filters on a field of LETTEROFCREDITSCATEGORIES, so all its tables must
            ' point at the same database file.
            rpt3.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt3.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            ' The date range and the category name are both applied, as the caption below says.
            rpt3.RecordSelectionFormula = "{LETTEROFCREDITS.LOCDATE} in DateTime (" & strDate1 & ") to DateTime (" & strDate2 & ")" & "AND {LETTEROFCREDITSCATEGORIES.CATEGORYNAME} Like'" & Replace(ComboBox4.Text, "'", "''") & "'"
            '----------------
            FRM.CrystalReportViewer1.ReportSource = rpt3
            '----------------
            myText = rpt3.Section1.ReportObjects.Item("Text8")
            ' The caption goes into Text8, the period object in rptBanks3, and is set after the
            ' report is assigned to the viewer but before the refresh renders it.
            myText.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            FRM.CrystalReportViewer1.RefreshReport()
            FRM.Show()
            '----------------
            Exit Sub
            '----------------------------
        ElseIf RadioButton5.Checked = True Then
            ' Date-only search: reuses rpt2 with a formula that has no name condition, so every
            ' credit within the range is listed.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                System.Windows.Forms.MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt2.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.Database.Tables(2).Location = Application.StartupPath & "\MOHASEB.mdb"
            rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOCDATE} in DateTime (" & strDate1 & ") to DateTime (" & strDate2 & ")"
            '----------------------------
            myText = rpt2.Section1.ReportObjects.Item("Text9")
            myText.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            '----------------
            FRM.CrystalReportViewer1.ReportSource = rpt2
            '----------------
            FRM.CrystalReportViewer1.RefreshReport()
            FRM.Show()
            '----------------
            Exit Sub
            '----------------------------
        End If
    End Sub
End Class
