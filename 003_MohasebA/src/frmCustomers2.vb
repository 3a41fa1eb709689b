''' <summary>
''' A Windows form for browsing, adding, editing, deleting and reviewing rows of the
''' TRANSACTIONCUSTOMERS table through the binding manager bmp over EgyDataset1, and for printing a
''' date-filtered Crystal report of them. Load sets the connection string, binds bmp, fills the
''' data, then refreshes the navigation label, the action buttons and three lookup combo boxes. Each
''' save sends the changed rows through OleDbDataAdapter1, then writes the row's current balance to
''' the CUSTOMERS master when it is that customer's latest move. A row's previous balance is the
''' debit minus credit of the same customer's lower-coded rows, and its current balance adds this
''' row's debit and subtracts its credit. Every routine runs under On Error Resume Next, so a
''' failing statement is skipped and the next one runs.
''' </summary>
Public Class frmCustomers2
    Inherits System.Windows.Forms.Form
#Region ""
    
    ''' <summary>
    ''' Binding manager over the TRANSACTIONCUSTOMERS table of EgyDataset1; its Position and Count
    ''' drive navigation, add, delete and the review loop, and it is assigned in Load before any of
    ''' those run.
    ''' </summary>
    Dim WithEvents bmp As BindingManagerBase

    Dim rpt As New rptCustomers2
    Dim EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1

#End Region
    ''' <summary>
    ''' Fills the working set ds with constraints off, then clears the bound EgyDataset1 and merges
    ''' ds into it, so the bound set reflects ds rather than adding to its earlier contents.
    ''' </summary>
    Public Sub LoadDataSet()
        On Error Resume Next
        ds.EnforceConstraints = False
        Me.OleDbConnection1.Open()
        Me.OleDbDataAdapter1.Fill(ds)
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        Me.OleDbConnection1.Close()
    End Sub
    Private Sub frmCustomers2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        ' The binding is taken before the fill; the currency manager follows the table's view, so
        ' rows merged in afterwards appear in it, and RecordCount below needs bmp already set.
        bmp = Me.BindingContext(EgyDataset1, "TRANSACTIONCUSTOMERS")
        Call LoadDataSet()
        Call RecordCount()
        Call SHOWBUTTON()
        ' ComboBox3 gets bank names, ComboBox2 the names in the CUSTOMERS master and ComboBox1 the
        ' names already present in transactions.
        Call FILLCOMBO3()
        Call FILLCOMBO2()
        Call FILLCOMBO1()
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Me.ComboBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows a one-based "position of count" label and enables the navigation buttons; with
    ''' Position 0 and Count 5 it shows "1 من 5" with First and Prev off and Next and Last on, and
    ''' on an empty list Position is -1 and Count 0, giving "0 من 0" with all four off.
    ''' </summary>
    Private Sub RecordCount()

        On Error Resume Next
    
        Dim I As Integer
        Dim NavFirst As Boolean = False
        Dim NavLast As Boolean = False

        Dim intRecordCount As Integer = bmp.Count
        I = bmp.Position + 1

        Me.lblNavLocation.Text = I.ToString + " من " + intRecordCount.ToString

        If bmp.Position > 0 Then
            NavFirst = True
        End If

        ' Next and Last are enabled against bmp.Count.
        If bmp.Position < (bmp.Count - 1) Then
            NavLast = True
        End If

        Me.btnNavFirst.Enabled = NavFirst
        Me.btnNavPrev.Enabled = NavFirst
        Me.btnNavNext.Enabled = NavLast
        Me.btnLast.Enabled = NavLast

    End Sub
    ''' <summary>
    ''' Each action button's Enabled comes straight from its matching flag, so those flags decide
    ''' which of add, delete, update and reviewer actions are offered.
    ''' </summary>
    Private Sub SHOWBUTTON()

        On Error Resume Next
        Me.btnAdd.Enabled = BUTTONADD
        Me.btnDelete.Enabled = BUTTONDELETE
        Me.btnUpdate.Enabled = BUTTONEDIT
        Me.REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub
    ''' <summary>
    ''' Uses a throwaway adapter on OleDbConnection1, whose Fill opens and closes the connection
    ''' itself when it is closed; items are appended without clearing, so a second call would add
    ''' the names again.
    ''' </summary>
    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim DATMODULE As System.Data.OleDb.OleDbDataAdapter
        Dim dsDATMODULE As New DataSet
        Dim intDATMODULE As Integer
        Dim strsqlDATMODULE As String = "SELECT DISTINCT BANKNAME FROM BANKS"
        DATMODULE = New System.Data.OleDb.OleDbDataAdapter(strsqlDATMODULE, OleDbConnection1)
        DATMODULE.Fill(dsDATMODULE)
        For intDATMODULE = 0 To dsDATMODULE.Tables(0).Rows.Count - 1
            Me.ComboBox3.Items.Add(dsDATMODULE.Tables(0).Rows(intDATMODULE).Item(0))
        Next
        DATMODULE.Dispose()

    End Sub
    ''' <summary>
    ''' These names feed the customer filter of the printed report when RadioButton1 is chosen.
    ''' </summary>
    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim DATMODULE As System.Data.OleDb.OleDbDataAdapter
        Dim dsDATMODULE As New DataSet
        Dim intDATMODULE As Integer
        Dim strsqlDATMODULE As String = "SELECT DISTINCT CUSTOMERNAME FROM TRANSACTIONCUSTOMERS"
        DATMODULE = New System.Data.OleDb.OleDbDataAdapter(strsqlDATMODULE, OleDbConnection1)
        DATMODULE.Fill(dsDATMODULE)
        For intDATMODULE = 0 To dsDATMODULE.Tables(0).Rows.Count - 1
            Me.ComboBox1.Items.Add(dsDATMODULE.Tables(0).Rows(intDATMODULE).Item(0))
        Next
        DATMODULE.Dispose()
    End Sub
    ''' <summary>
    ''' ComboBox2's text is the customer whose previous balance is searched and whose master balance
    ''' is updated.
    ''' </summary>
    Private Sub FILLCOMBO2()
        On Error Resume Next
        Dim DATMODULE As System.Data.OleDb.OleDbDataAdapter
        Dim dsDATMODULE As New DataSet
        Dim intDATMODULE As Integer
        Dim strsqlDATMODULE As String = "SELECT DISTINCT CUSTOMERNAME FROM CUSTOMERS"
        DATMODULE = New System.Data.OleDb.OleDbDataAdapter(strsqlDATMODULE, OleDbConnection1)
        DATMODULE.Fill(dsDATMODULE)
        For intDATMODULE = 0 To dsDATMODULE.Tables(0).Rows.Count - 1
            Me.ComboBox2.Items.Add(dsDATMODULE.Tables(0).Rows(intDATMODULE).Item(0))
        Next
        DATMODULE.Dispose()

    End Sub
    
    ''' <summary>
    ''' RadioButton1 enables ComboBox1 so the report can be limited to one customer; RadioButton2
    ''' below disables it for all customers.
    ''' </summary>
    Private Sub RadioButton1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
            Me.ComboBox1.Enabled = True

    End Sub

    Private Sub RadioButton2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        Me.ComboBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' The highest CODE is read before AddNew, so it excludes the new row. With a highest CODE of
    ''' 12, the new CODE is 13.
    ''' </summary>
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Holds the largest CODE as read by Val, so a non-numeric code counts as 0.
        Dim intRecordCount As Double
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            intRecordCount = Math.Max(intRecordCount, Val(RowView("CODE").ToString()))
        Next
        ' Commits any pending edit on the current row before a new row is added.
        bmp.EndCurrentEdit()
        bmp.AddNew()
            ' When there are no rows, or every code reads as zero, the loop leaves 0 and the new
            ' code starts at 1.
            If intRecordCount = 0 Then
                Me.editCODE.Text = 1
            Else
                Me.editCODE.Text = Val(intRecordCount) + 1
            End If
            Me.editCODE.Focus()
            ' Each of these three assignments fires the balance handler, which writes "0.00" to
            ' TextBox1 before the last line sets it to "0".
            Me.editCREDIT.Text = "0"
            Me.editDEBIT.Text = "0"
            Me.editNOTES.Text = "0"
            Me.TextBox1.Text = "0"
    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        On Error Resume Next

               ' Stamps USERNAME into TextBox6 before SAVERECORD commits the edit.
               Me.TextBox6.Text = USERNAME
                SAVERECORD()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Discards uncommitted edits of the current row, including a row from AddNew that has not
        ' yet been ended.
        bmp.CancelCurrentEdit()
        Call RecordCount()

    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' Undoes every change since the last AcceptChanges, which SAVERECORD calls after each
        ' save.
        EgyDataset1.RejectChanges()
        Call RecordCount()

    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            ' No is the default button, so pressing Enter keeps the record.
            Dim intResult As Integer = MessageBox.Show("سبنم حذف السجل الحالى", _
            "حذف سجل", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Stop, _
            MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' 6 is the numeric value of DialogResult.Yes.
            If intResult = 6 Then
                ' RemoveAt marks the row deleted, and SAVERECORD then sends the delete through the
                ' adapter.
                bmp.RemoveAt(bmp.Position)
                Call RecordCount()
                Call SAVERECORD()
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        ' A fresh report is made on each click, pointed at MOHASEB.mdb in the application folder,
        ' filtered by the date pickers and optionally the customer name, then shown in a new print
        ' window.
        Dim frmPrint1 As New frmPrint
        rpt = New rptCustomers2
        rpt.Database.Tables(0).Location = Application.StartupPath + "\MOHASEB.mdb"

        ' These become the comma-separated arguments of Crystal's DateTime(...) in the selection
        ' formula, with the time parts written as zero.
        Dim datefrom As String = Format(DateTimePicker1.Value, "yyy" & ", " & "MM" & ", " & "dd" & ", " & "00" & ", " & "00" & ", " & "000")
        Dim dateto As String = Format(DateTimePicker2.Value, "yyy" & ", " & "MM" & ", " & "dd" & ", " & "00" & ", " & "00" & ", " & "00")
        Dim pt As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Placed after the declarations, so errors while creating the report, setting its location
        ' or formatting the dates are not resumed.
        On Error Resume Next
        If RadioButton1.Checked = True Then
            If Len(ComboBox1.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم العميل", _
           "بحث وطباعه", MessageBoxButtons.OK, _
           MessageBoxIcon.Information, _
           MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
                Exit Sub
            ElseIf (DateTimePicker1.Checked = False And DateTimePicker2.Checked = False) Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", _
             "بحث وطباعه", MessageBoxButtons.OK, _
             MessageBoxIcon.Information, _
             MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                ' Apostrophes in the name are doubled to stay inside the quoted literal; with no
                ' wildcard, like matches the whole name.
                rpt.RecordSelectionFormula = "{TRANSACTIONCUSTOMERS.DOCDATE} in DateTime (" & datefrom & ") to DateTime (" & dateto & ")" & _
                "AND {TRANSACTIONCUSTOMERS.CUSTOMERNAME} like '" & Me.ComboBox1.Text.Replace("'", "''") & "'"
            End If
        ElseIf RadioButton2.Checked = True Then
            If (DateTimePicker1.Checked = False And DateTimePicker2.Checked = False) Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", _
             "بحث وطباعه", MessageBoxButtons.OK, _
             MessageBoxIcon.Information, _
             MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                rpt.RecordSelectionFormula = "{TRANSACTIONCUSTOMERS.DOCDATE} in DateTime (" & datefrom & ") to DateTime (" & dateto & ")"
            End If
        End If

        ' The Text12 object of Section1 gets the period caption with dates shown as dd - MM -
        ' yyyy.
        pt = rpt.Section1.ReportObjects("Text12")
        pt.Text = "خلال الفترة من" + Format(DateTimePicker1.Value, "dd" & " - " & "MM" & " - " & "yyyy") + " الى " + Format(DateTimePicker2.Value, "dd" & " - " & "MM" & " - " & "yyyy")

        rpt.Database.Tables(0).Location = Application.StartupPath + "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath + "\MOHASEB.mdb"
        frmPrint1.CrystalReportViewer1.ReportSource = rpt
        frmPrint1.CrystalReportViewer1.RefreshReport()
        frmPrint1.Show()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Me.ComboBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each navigation handler moves Position and then calls RecordCount so the label and buttons
    ''' match the new row.
    ''' </summary>
    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()

    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
        RecordCount()
    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        RecordCount()
    End Sub

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
        RecordCount()
    End Sub
    ''' <summary>
    ''' Writes the current balance in TextBox1 to CUSTOMERNOWBALANCE of the CUSTOMERS row named in
    ''' ComboBox2.
    ''' </summary>
    Private Sub UPDATENOWBALANCECUSTOMERS()


        On Error Resume Next
        ' Only the customer's latest move (highest CODE) holds the customer's current balance.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            ' If the customer has rows with codes 5 and 9 and editCODE is 5, row 9 ends the method
            ' early; at code 9 no higher row exists, so the update runs.
            If RowView("CUSTOMERNAME").ToString = ComboBox2.Text And Val(RowView("CODE").ToString) > Val(editCODE.Text) Then Exit Sub
        Next
        Dim str As String
        Dim UPDATECUSTOMER As System.Data.OleDb.OleDbCommand
        str = "UPDATE CUSTOMERS SET CUSTOMERNOWBALANCE = ? WHERE CUSTOMERNAME=?"
        UPDATECUSTOMER = New System.Data.OleDb.OleDbCommand(str, OleDbConnection1)
        ' OleDb parameters are matched by position, so they are added in the order of the ? marks:
        ' balance first, then name.
        UPDATECUSTOMER.Parameters.Add("CUSTOMERNOWBALANCE", OleDb.OleDbType.[Double]).Value = Me.TextBox1.Text
        UPDATECUSTOMER.Parameters.Add("CUSTOMERNAME", OleDb.OleDbType.VarWChar).Value = Me.ComboBox2.Text
        ' Closing first keeps Open from failing on an already open connection.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        UPDATECUSTOMER.ExecuteNonQuery()
        OleDbConnection1.Close()
    End Sub
    ''' <summary>
    ''' Sums debit and credit over the ComboBox2 customer's rows whose CODE is below editCODE and
    ''' puts debit minus credit into editNOTES; with earlier debits of 150 and credits of 40 it
    ''' gives 110.
    ''' </summary>
    Private Sub SEARCHPREVIOUSBALANCECUSTOMERS()


        On Error Resume Next
        Dim str As String
        Dim conADMINS As New OleDb.OleDbConnection(constring)
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As DataSet
        str = "SELECT Sum(TRANSACTIONCUSTOMERS.DEBIT) AS SumDEBIT,Sum(TRANSACTIONCUSTOMERS.CREDIT) AS SumCREDIT" & _
        " FROM TRANSACTIONCUSTOMERS  WHERE (TRANSACTIONCUSTOMERS.CUSTOMERNAME)=?" & _
            " AND TRANSACTIONCUSTOMERS.CODE <" & Val(Me.editCODE.Text)
        ds = New DataSet()
        da = New OleDb.OleDbDataAdapter(str, conADMINS)
        da.SelectCommand.Parameters.AddWithValue("CUSTOMERNAME", Me.ComboBox2.Text)
        ds.Clear()
        da.Fill(ds, "TRANSACTIONCUSTOMERS")

        ' The aggregate query returns one row; with no earlier rows the sums are null, ToString
        ' gives an empty string and Val gives 0, so the result is 0.
        If ds.Tables(0).Rows.Count > 0 Then
            ' Setting editNOTES fires the balance handler, which recalculates TextBox1.
            Me.editNOTES.Text = Val(ds.Tables(0).Rows(0).Item(0).ToString) - Val(ds.Tables(0).Rows(0).Item(1).ToString)
        Else : Me.editNOTES.Text = "0"
        End If
        da.Dispose()
        conADMINS.Close()
    End Sub
    Private Sub editCREDIT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCREDIT.TextChanged, _
    editDEBIT.TextChanged, editNOTES.TextChanged
        On Error Resume Next

            ' Current balance is previous balance plus debit minus credit, shown with two
            ' decimals; for example 100 + 50 - 20 gives "130.00". It recalculates when debit,
            ' credit or the previous balance changes.
            Me.TextBox1.Text = Format(Val(Me.editNOTES.Text) + Val(Me.editDEBIT.Text) - Val(Me.editCREDIT.Text), "Fixed")
    End Sub

    ''' <summary>
    ''' Visits every row, recomputing its previous balance and saving it; since previous balances
    ''' come only from debit and credit sums, not stored balances, the list order does not change
    ''' the results.
    ''' </summary>
    Private Sub REVIEWBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        For i As Integer = 0 To bmp.Count - 1

            ' The position moves first because the search and save work on whatever editCODE,
            ' ComboBox2 and the current row hold.
            bmp.Position = i
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ' The bar's range is 0 to Count - 1, matching i.
            ProgressBar1.Maximum = bmp.Count - 1
            ProgressBar1.Value = i
            If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
            Call SEARCHPREVIOUSBALANCECUSTOMERS()
            Call SAVERECORD()
        Next
        ' Returns to the first row, which also refreshes the label and buttons.
        Me.btnNavFirst_Click_1(sender, e)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next

        ' Choosing a customer recomputes the previous balance, and through editNOTES the current
        ' balance.
        Call SEARCHPREVIOUSBALANCECUSTOMERS()
    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' Stamps the reviewer's name and today's date as dd-MM-yyyy before saving.
        Me.TextBox8.Text = USERNAME
        Me.TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        Call SAVERECORD()
    End Sub
    ''' <summary>
    ''' Ends the pending edit and sends only the changed rows through the adapter. It then merges
    ''' them back and accepts them, so the next save does not send them again. Afterwards it copies
    ''' the current balance to the customer master row when this is the customer's latest move.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        ' Closing first keeps Open from failing on an already open connection.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim changes As New EgyDataset1
        bmp.EndCurrentEdit()
            changes = EgyDataset1.GetChanges()
            If changes IsNot Nothing Then
                ' Clearing Err means Err.Number afterward reflects only Update; on failure the
                ' message shows and nothing is merged or accepted, so the changes stay pending for
                ' another try.
                Err.Clear()
                Me.OleDbDataAdapter1.Update(changes)
                If Err.Number <> 0 Then
                    MessageBox.Show(Err.Description)
                    OleDbConnection1.Close()
                    Exit Sub
                End If
            End If
            EgyDataset1.Merge(changes)
            EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
        ' Runs after the connection is closed, since UPDATENOWBALANCECUSTOMERS opens it itself.
        Call UPDATENOWBALANCECUSTOMERS()
        Call RecordCount()

    End Sub
End Class
