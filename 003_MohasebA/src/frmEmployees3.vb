' Keeps records of the EXTRAWORK table, with time in, time out and hours, in a form whose controls
' are bound through the BindingManagerBase bmp to the EgyDataset1 DataSet, and prints them through
' a Crystal report. On load, OleDbDataAdapter1 fills the typed dataset ds, which is copied into
' EgyDataset1. The navigation buttons move bmp and then RecordCount refreshes the label and
' buttons. Saving goes through btnUpdate_Click_1, which sends pending changes through the adapter
' and then SAVERECORD rewrites the current row by CODE; delete and reviewer actions reuse it.
' Every handler opens with On Error Resume Next, so most failures pass without a message.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Color

Public Class frmEmployees3
    ''' <summary>
    ''' The position of bmp picks the row that Update, Delete and SAVERECORD act on, and the
    ''' position shown in the navigation label.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    Dim rpt As New rptEmployees2
    Dim EgyDataset1 As New DataSet
    ''' <summary>
    ''' ds receives the adapter's rows, which are then merged into EgyDataset1, the set the form's
    ''' controls are bound to.
    ''' </summary>
    Dim ds As New EgyDataset1

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Keeps the label and buttons in step when the position moves for other reasons, such as
    ''' AddNew or RemoveAt.
    ''' </summary>
    Private Sub bmp_PositionChanged() Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Sub LoadDataSet()
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        ' Constraint checks are off while Fill runs and back on afterwards; EgyDataset1 is cleared
        ' first so its rows are replaced instead of added to.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()

    End Sub

    Private Sub frmEmployees3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Order matters: bind, load the data, refresh navigation, apply the permission flags, then
        ' fill the two name lists.
        Me.bmp = Me.BindingContext(Me.EgyDataset1, "EXTRAWORK")

        Call LoadDataSet()
        Call RecordCount()
        Call SHOWBUTTON()
        Call FILLCOMBO2()
        Call FILLCOMBO1()
    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim id As Double
        On Error Resume Next
        ' Read the highest code before AddNew, which adds one row. With a highest code of 5 the new
        ' record gets code 6.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            id = Math.Max(id, Val(RowView("CODE").ToString()))
        Next

        ' Pushes edits still in the bound controls into the row being left before a new row is
        ' added.
        bmp.EndCurrentEdit()
        bmp.AddNew()


        ' id stays 0 when the list is empty or no CODE reads as a number, since Val gives 0, so
        ' the first code is 1.
        If id = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = Val(id) + 1
        End If

        ' Default shift times; CALCULATOR measures the hours from these two pickers.
        DateTimePicker1.Text = "08:00 AM"
        DateTimePicker2.Text = "04:00 PM"
        editCODE.Focus()

    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' Hours are recalculated into TextBox1 and the user is stamped before the changes are
        ' gathered, so both are saved with the row.
        Call CALCULATOR()
        TextBox6.Text = USERNAME
        If Me.OleDbConnection1.State = ConnectionState.Open Then Me.OleDbConnection1.Close()

        Me.OleDbConnection1.Open()

        Dim ds As New EgyDataset1
        ' EndCurrentEdit must come before GetChanges, or edits still in the controls would be left
        ' out; GetChanges returns only added, changed or deleted rows.
        bmp.EndCurrentEdit()
        ds = Me.EgyDataset1.GetChanges()

        If Not (ds Is Nothing) Then
            ' Err is cleared so only an error from the adapter's Update shows the message; on that
            ' path AcceptChanges is not reached and the changes stay pending.
            Err.Clear()
            Me.OleDbDataAdapter1.Update(ds)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If
        Me.EgyDataset1.Merge(ds)
        ' After AcceptChanges every row counts as unchanged, so the next GetChanges won't resend
        ' them and RejectChanges in btnCancelAll can no longer undo them.
        Me.EgyDataset1.AcceptChanges()
        Me.OleDbConnection1.Close()
        ' SAVERECORD then writes the current row's times, name, month and hours straight to the
        ' table by CODE.
        Call SAVERECORD()
        Call RecordCount()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Undoes the current row only; btnCancelAll reverts every change since the last
        ' AcceptChanges.
        bmp.CancelCurrentEdit()
        Call RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        Me.EgyDataset1.RejectChanges()
        Call RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim sh As Integer
            ' Button2, No, is the default, so pressing Enter keeps the record; on Yes the removed
            ' row reaches the database through the update handler.
            sh = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If sh = DialogResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                Call RecordCount()
                Call btnUpdate_Click_1(sender, e)
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim print As New frmPrint
        ' A fresh report each time keeps an earlier selection formula from carrying into this
        ' print.
        rpt = New rptEmployees2
        rpt.Database.Tables(0).Location = System.Windows.Forms.Application.StartupPath & "\MOHASEB.mdb"

        On Error Resume Next
        ' RadioButton1 needs month and employee, RadioButton2 the month only; with neither checked
        ' no formula is set. Quotes are doubled so a name with an apostrophe stays inside its
        ' literal, e.g. month May and name Ali give {EXTRAWORK.OFFICERMONTH} like 'May'AND
        ' {EXTRAWORK.OFFICERNAME} like 'Ali'.
        If RadioButton1.Checked Then
            If Len(COMBOMONTHSEARCH.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم الشهر", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                COMBOMONTHSEARCH.Focus()
                Exit Sub
            End If
            If Len(ComboBox1.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم الموظف", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
                Exit Sub
            End If
            rpt.RecordSelectionFormula = "{EXTRAWORK.OFFICERMONTH} like '" & COMBOMONTHSEARCH.Text.Replace("'", "''") & "'" & "AND {EXTRAWORK.OFFICERNAME} like '" & ComboBox1.Text.Replace("'", "''") & "'"
        ElseIf RadioButton2.Checked Then
            If Len(COMBOMONTHSEARCH.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم الشهر  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                COMBOMONTHSEARCH.Focus()
                Exit Sub
            End If
            rpt.RecordSelectionFormula = "{EXTRAWORK.OFFICERMONTH} like '" & COMBOMONTHSEARCH.Text.Replace("'", "''") & "'"

        End If

        Dim reptext As CrystalDecisions.CrystalReports.Engine.TextObject
        reptext = CType(rpt.Section1.ReportObjects("Text1"), CrystalDecisions.CrystalReports.Engine.TextObject)

        ' Both report tables read MOHASEB.mdb in the application's startup folder.
        rpt.Database.Tables(0).Location = System.Windows.Forms.Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = System.Windows.Forms.Application.StartupPath & "\MOHASEB.mdb"
        reptext.Text = "خلال شهر  " & COMBOMONTHSEARCH.Text
        print.CrystalReportViewer1.ReportSource = rpt
        print.CrystalReportViewer1.RefreshReport()
        print.Show()
    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        Call RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' RecordCount disables Prev and Next at the ends, so these buttons can't be used to step
        ' past the first or last row.
        bmp.Position = bmp.Position - 1
        Call RecordCount()
    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        Call RecordCount()
    End Sub

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
        Call RecordCount()
    End Sub

    ''' <summary>
    ''' Shows a one-based position, e.g. the second of three rows gives "2 من 3" with all four
    ''' buttons on; with no rows Position is -1, giving "0 من 0" with all of them off.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim goFirst As Boolean = False
        Dim goLast As Boolean = False
        Dim Count As Int32
        Dim Position As Int32
        Count = bmp.Count
        Position = bmp.Position + 1
        lblNavLocation.Text = Position.ToString & " من " & Count.ToString
        If bmp.Position > 0 Then goFirst = True
        ' Next and Last stay enabled while the position is before the last row of bmp.
        If bmp.Position < bmp.Count - 1 Then goLast = True
        Me.btnNavFirst.Enabled = goFirst
        Me.btnNavPrev.Enabled = goFirst
        Me.btnNavNext.Enabled = goLast
        Me.btnLast.Enabled = goLast
    End Sub

    ''' <summary>
    ''' The enabled state of each button comes from a flag held outside this form.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub

    ''' <summary>
    ''' Minutes between the pickers over 60, less editWORKDAY, with two decimals: 08:00 AM to 04:00
    ''' PM is 480 / 60 = 8, and with 6 in editWORKDAY TextBox1 shows 2.00.
    ''' </summary>
    Private Sub CALCULATOR()
        On Error Resume Next
        Dim HOURS As Double
        HOURS = DateDiff(DateInterval.Minute, DateTimePicker1.Value, DateTimePicker2.Value) / 60
        TextBox1.Text = Format(HOURS - Val(editWORKDAY.Text), "Fixed")
    End Sub

    ''' <summary>
    ''' Names already in EXTRAWORK go to ComboBox1, the employee filter for printing; items are
    ''' added without clearing, and Fill opens and closes the connection itself when it is closed.
    ''' </summary>
    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim iX As Integer
        Dim sSql As String
        Dim ds As New DataSet
        Dim dr As OleDbDataAdapter
        sSql = "SELECT DISTINCT OFFICERNAME FROM EXTRAWORK"
        dr = New OleDbDataAdapter(sSql, OleDbConnection1)
        dr.Fill(ds)
        For iX = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(ds.Tables(0).Rows(iX).Item(0))
        Next
        dr.Dispose()
    End Sub

    ''' <summary>
    ''' Same as FILLCOMBO1, but ComboBox2 gets the names from EMPLOYEES.
    ''' </summary>
    Private Sub FILLCOMBO2()
        On Error Resume Next
        Dim iX As Integer
        Dim sSql As String
        Dim ds As New DataSet
        Dim dr As OleDbDataAdapter
        sSql = "SELECT DISTINCT OFFICERNAME FROM EMPLOYEES"
        dr = New OleDbDataAdapter(sSql, OleDbConnection1)
        dr.Fill(ds)
        For iX = 0 To ds.Tables(0).Rows.Count - 1
            ComboBox2.Items.Add(ds.Tables(0).Rows(iX).Item(0))
        Next
        dr.Dispose()
    End Sub

    Private Sub SAVERECORD()
        On Error Resume Next
        ' The OLE DB ? placeholders are positional, so the parameters bind in the order they are
        ' added, not by name. CODE is set to the same text it is matched on, so the key never
        ' changes.
        Dim Cmd As OleDbCommand = New OleDbCommand("UPDATE EXTRAWORK SET OFFICERTIMEIN = ?, OFFICERTIMEOUT = ?, CODE = ?, OFFICERNAME = ?, OFFICERMONTH = ?, WORKHOURS = ? WHERE CODE = ?", OleDbConnection1)

        Cmd.Parameters.Add("OFFICERTIMEIN", OleDbType.[Date]).Value = DateTimePicker1.Value
        Cmd.Parameters.Add("OFFICERTIMEOUT", OleDbType.[Date]).Value = DateTimePicker2.Value
        Cmd.Parameters.Add("CODE", OleDbType.VarChar).Value = editCODE.Text
        ' Name and month go in as the bound row holds them (an empty box as Null or as empty text),
        ' so the next edit still finds the row.
        Cmd.Parameters.Add("OFFICERNAME", OleDbType.VarChar).Value = CType(bmp.Current, DataRowView)("OFFICERNAME")
        Cmd.Parameters.Add("OFFICERMONTH", OleDbType.VarChar).Value = CType(bmp.Current, DataRowView)("OFFICERMONTH")
        Cmd.Parameters.Add("WORKHOURS", OleDbType.Double).Value = editWORKDAY.Text
        Cmd.Parameters.Add("WHERECODE", OleDbType.VarChar).Value = editCODE.Text
        ' Closing any open connection first keeps Open from failing on an already open connection.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Cmd.ExecuteNonQuery()
        OleDbConnection1.Close()
    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' Stamps the reviewer and today's date as dd-MM-yyyy, then saves through the update
        ' handler.
        TextBox8.Text = USERNAME
        TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        Call btnUpdate_Click_1(sender, e)
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ' ComboBox1 is used only in the month-and-employee mode, so it is enabled just for
        ' RadioButton1.
        ComboBox1.Enabled = True
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox1.Enabled = False
    End Sub
End Class
