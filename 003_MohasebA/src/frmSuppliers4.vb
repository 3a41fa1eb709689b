' A data-entry form for supplier transactions (TRANSACTIONVENDERS) that loads them through
' OleDbDataAdapter1, binds them through bmp, and shows record-by-record navigation. Each row
' carries a previous balance (editNOTES), credit, debit and a resulting balance (TextBox1). The
' previous balance is recomputed from the database whenever the supplier changes. SAVERECORD
' writes pending changes back. When the saved row is that supplier's latest move, it also copies
' the balance into VENDERS. A second path prints the rows through a Crystal report filtered by
' date range and, optionally, supplier.
Imports CrystalDecisions.CrystalReports
Imports System.Data.OleDb
Imports System.Data
''' <summary>
''' Bound controls and bmp use EgyDataset1, whose changes SAVERECORD sends back through
''' OleDbDataAdapter1, while ds is the copy the adapter fills.
''' </summary>
Public Class frmSuppliers4

    ''---------------------------------------------------definition the dataset
    Private EgyDataset1 As New DataSet
    Private ds As New EgyDataset1
    ''' <summary>
    ''' WithEvents lets bmp_PositionChanged refresh the navigation label whenever the current row
    ''' moves, including moves made by AddNew or RemoveAt.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    Private rpt As New rptSuppliers5

    ''' <summary>
    ''' Constraints are off while Fill runs so rows are not checked one at a time mid-load, then
    ''' turned back on. Under Resume Next a failed step still falls through to closing the
    ''' connection.
    ''' </summary>
    Sub LoadDataSet()
        On Error Resume Next
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        ' Clearing first makes the bound set a fresh copy of ds rather than a mix with rows from
        ' an earlier load.
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub

    ''-------------------------------------------------------------------loading form
    Private Sub frmSuppliers4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The connection string must be set before LoadDataSet and the FILLCOMBO calls, since all
        ' of them use OleDbConnection1.
        Me.OleDbConnection1.ConnectionString = Module1.constring
        ' bmp has to exist before RecordCount runs, because RecordCount reads its Count and
        ' Position.
        bmp = Me.BindingContext(EgyDataset1, "TRANSACTIONVENDERS")
        Call LoadDataSet()
        Call RecordCount()
        Call SHOWBUTTON()
        Call FILLCOMBO2()
        Call FILLCOMBO3()
        Call FILLCOMBO1()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        ComboBox1.Enabled = True
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        ComboBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds the "current of total" label from bmp and enables the four navigation buttons. With
    ''' Position 2 of 10 rows it shows "3 من 10" with every button enabled. With no rows (Position
    ''' -1) it shows "0 من 0" with all four disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next

        Dim MovePreviousEnabled As Boolean = False
        Dim MoveNextEnabled As Boolean = False
        Dim intCurrentRecord As Integer



        Dim TotalRecords As Integer

        TotalRecords = bmp.Count

        intCurrentRecord = bmp.Position + 1
        lblNavLocation.Text = intCurrentRecord.ToString & " من " & TotalRecords.ToString


        If bmp.Position > 0 Then
            MovePreviousEnabled = True

        End If


        ' Next and Last are enabled against bmp.Count.
        If bmp.Position < bmp.Count - 1 Then
            MoveNextEnabled = True

        End If


        btnNavFirst.Enabled = MovePreviousEnabled
        btnNavPrev.Enabled = MovePreviousEnabled
        btnNavNext.Enabled = MoveNextEnabled
        btnLast.Enabled = MoveNextEnabled
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        Call RecordCount()
    End Sub

    ''' <summary>
    ''' Enables the add, delete, edit and reviewer buttons from the BUTTONADD, BUTTONDELETE,
    ''' BUTTONEDIT and BUTTONREVIEWER flags.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub

    ''' <summary>
    ''' The connection is closed here, so Fill opens and closes it itself. Items.Add appends, so
    ''' calling this again would list each bank twice.
    ''' </summary>
    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Int32
        Dim strSQL As String
        strSQL = "SELECT DISTINCT BANKNAME FROM BANKS"
        da = New OleDb.OleDbDataAdapter(strSQL, OleDbConnection1)
        da.Fill(ds)

        For i = 0 To ds.Tables(0).Rows.Count() - 1
            ComboBox3.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub FILLCOMBO2()
        On Error Resume Next
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Int32
        Dim strSQL As String
        ' ComboBox2 takes every supplier in VENDERS. It names the supplier whose previous and
        ' current balance are computed.
        strSQL = "SELECT DISTINCT VENDERNAME FROM VENDERS"
        da = New OleDb.OleDbDataAdapter(strSQL, OleDbConnection1)
        da.Fill(ds)

        For i = 0 To ds.Tables(0).Rows.Count() - 1
            ComboBox2.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim i As Int32
        Dim strSQL As String
        ' ComboBox1 lists only suppliers that already have transactions. It supplies the supplier
        ' filter when printing.
        strSQL = "SELECT DISTINCT VENDERNAME FROM TRANSACTIONVENDERS"
        da = New OleDb.OleDbDataAdapter(strSQL, OleDbConnection1)
        da.Fill(ds)

        For i = 0 To ds.Tables(0).Rows.Count() - 1
            ComboBox1.Items.Add(ds.Tables(0).Rows(i).Item(0))
        Next
        da.Dispose()
    End Sub


    Private Sub RadioButton1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox1.Enabled = True
    End Sub

    Private Sub RadioButton2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox1.Enabled = False
    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim code As Double

        ' Taken before AddNew, so it reads the existing rows only: with a highest CODE of 7 the new
        ' CODE is 8.

        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            code = Math.Max(code, Val(RowView("CODE").ToString()))
        Next
        ' Commits any pending edit so AddNew starts a clean row.
        bmp.EndCurrentEdit()
        bmp.AddNew()
        ' With no rows, or only non-numeric codes (Val gives 0), numbering starts at 1.
        If code = 0 Then
            editCODE.Text = 1

        Else

            editCODE.Text = Val(code) + 1

        End If
        editCODE.Focus()
        ' Setting these three fields fires editNOTES_TextChanged, which recomputes TextBox1.
        ' TextBox1 is then set back to "0".
        editCREDIT.Text = "0"
        editDEBIT.Text = "0"
        editNOTES.Text = "0"
        TextBox1.Text = "0"
    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' The user name is put on the form before SAVERECORD, so it is there when the row is
        ' committed.
        TextBox6.Text = Module1.USERNAME
        Call SAVERECORD()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Discards the uncommitted edit of the current row, including a row just created by
        ' AddNew.
        bmp.CancelCurrentEdit()
        Call RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        ' Undoes every change not yet saved, back to the last load or AcceptChanges.
        EgyDataset1.RejectChanges()
        On Error Resume Next
        EgyDataset1.RejectChanges()
        Call RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        ' With no rows, nothing is prompted or removed.
        If bmp.Count > 0 Then
            Dim confirm As Integer
            confirm = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If confirm = DialogResult.Yes Then
                ' A confirmed delete is sent to the database at once by the SAVERECORD call below.
                bmp.RemoveAt(bmp.Position)
                Call RecordCount()
                Call SAVERECORD()

            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim x As New frmPrint
        rpt = New rptSuppliers5

        ' Each picker value becomes comma-separated year, month, day and zero time parts, which
        ' fill the Crystal DateTime(...) calls in the formula.
        Dim datefrom As String = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        Dim dateto As String = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        Dim CRTEXTXX As CrystalDecisions.CrystalReports.Engine.TextObject
        On Error Resume Next
        ' RadioButton1 filters by date range and the supplier in ComboBox1. RadioButton2 filters
        ' by date range only. With neither checked, no selection formula is set. The date check
        ' only stops printing when both pickers are unchecked.
        If RadioButton1.Checked Then
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If

            If Len(ComboBox1.Text) = 0 Then
                MessageBox.Show("من فضلك حدد اسم المورد  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
                Exit Sub

            End If
            ' Single quotes in the name are doubled so the name stays one Crystal string literal.
            rpt.RecordSelectionFormula = "{TRANSACTIONVENDERS.DOCDATE} in DateTime (" & datefrom & ") to DateTime (" & dateto & ")" & _
               "AND {TRANSACTIONVENDERS.VENDERNAME} like '" & ComboBox1.Text.Replace("'", "''") & "'"
        ElseIf RadioButton2.Checked Then
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            rpt.RecordSelectionFormula = "{TRANSACTIONVENDERS.DOCDATE} in DateTime (" & datefrom & ") to DateTime (" & dateto & ")"

        End If

        ' Text3 receives the period caption written below.
        CRTEXTXX = rpt.Section1.ReportObjects("Text3")

        ' Both report tables are pointed at MOHASEB.mdb in the application folder.
        rpt.Database.Tables(0).Location = Application.StartupPath & "\" & "MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\" & "MOHASEB.mdb"
        CRTEXTXX.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
        x.CrystalReportViewer1.ReportSource = rpt
        x.CrystalReportViewer1.RefreshReport()
        x.Show()
    End Sub

    ''' <summary>
    ''' The navigation handlers move bmp and refresh the label. RecordCount disables the buttons
    ''' that would go past either end.
    ''' </summary>
    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        Call RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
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
    ''' Picking a supplier recomputes editNOTES, and that change recomputes TextBox1 in turn.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        Call SEARCHPREVIOUSBALANCEVENDERS()
    End Sub

    ''' <summary>
    ''' Example: a supplier has rows with CODE 3, 5 and 9. Saving row 5 exits at row 9. Saving row 9
    ''' writes its TextBox1 into VENDARNOWBALANCE.
    ''' </summary>
    Private Sub UPDATENOWBALANCEVENDERS()
        On Error Resume Next
        ' Only the vender's latest move (highest CODE) holds the vender's current balance.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            If RowView("VENDERNAME").ToString = ComboBox2.Text And Val(RowView("CODE").ToString) > Val(editCODE.Text) Then Exit Sub
        Next
        Dim strSQL As String = "UPDATE VENDERS SET VENDARNOWBALANCE = ? WHERE VENDERNAME=?"
        Dim cmd As New OleDbCommand(strSQL, OleDbConnection1)
        ' OLE DB parameters are positional, so they must be added in the order of the ? marks.
        cmd.Parameters.Add("VENDARNOWBALANCE", OleDbType.Double).Value = TextBox1.Text
        cmd.Parameters.Add("VENDERNAME", OleDbType.VarWChar).Value = ComboBox2.Text

        ' Closing first keeps Open from failing on a connection that is already open.
        If Me.OleDbConnection1.State = ConnectionState.Open Then Me.OleDbConnection1.Close()
        Me.OleDbConnection1.Open()
        cmd.ExecuteNonQuery()
        Me.OleDbConnection1.Close()
    End Sub
    ''' <summary>
    ''' The previous balance is total credit minus total debit over this supplier's rows with a
    ''' lower CODE, read from the database and not from unsaved rows. Example: earlier credits of
    ''' 500 and debits of 200 give 300. It uses its own connection, separate from OleDbConnection1.
    ''' </summary>
    Private Sub SEARCHPREVIOUSBALANCEVENDERS()
        On Error Resume Next

        Dim conn As New OleDbConnection(Module1.constring)

        Dim ds7 As DataSet
        Dim dataadpter7 As OleDbDataAdapter
        Dim sql7 As String = "SELECT Sum(TRANSACTIONVENDERS.DEBIT) AS SumDEBIT,Sum(TRANSACTIONVENDERS.CREDIT) AS SumCREDIT " & _
        "FROM TRANSACTIONVENDERS  WHERE (TRANSACTIONVENDERS.VENDERNAME)=? " & "AND TRANSACTIONVENDERS.CODE <" & Val(editCODE.Text)
        ds7 = New DataSet
        dataadpter7 = New OleDbDataAdapter(sql7, conn)
        dataadpter7.SelectCommand.Parameters.Add("VENDERNAME", OleDbType.VarWChar).Value = ComboBox2.Text
        ds7.Clear()
        dataadpter7.Fill(ds7, "TRANSACTIONVENDERS")
        ' An aggregate query without GROUP BY returns one row even with no matches. Null sums
        ' become "" and Val turns them into 0, giving a balance of 0.
        If ds7.Tables(0).Rows.Count > 0 Then
            ' Item(1) is SumCREDIT and Item(0) is SumDEBIT.
            editNOTES.Text = Val(ds7.Tables(0).Rows(0).Item(1).ToString) - Val(ds7.Tables(0).Rows(0).Item(0).ToString)
        Else : editNOTES.Text = "0"

        End If

        dataadpter7.Dispose()
        conn.Close()

    End Sub

    Private Sub editNOTES_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNOTES.TextChanged, editCREDIT.TextChanged, editDEBIT.TextChanged
        On Error Resume Next
        ' Balance equals previous plus credit minus debit, with two decimals. Example: 300 + 100 −
        ' 50 gives "350.00".
        TextBox1.Text = Format(Val(editNOTES.Text) + Val(editCREDIT.Text) - Val(editDEBIT.Text), "Fixed")
    End Sub

    ''' <summary>
    ''' Walks every row in list order. It recomputes each row's previous balance from the database
    ''' and saves the row. This relies on the bound controls showing the row at each position.
    ''' </summary>
    Private Sub REVIEWBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Dim counter1 As Integer
        For counter1 = 0 To bmp.Count - 1

            bmp.Position = counter1
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = bmp.Count - 1
            ProgressBar1.Value = counter1
            If Me.OleDbConnection1.State = ConnectionState.Open Then Me.OleDbConnection1.Close()
            Call SEARCHPREVIOUSBALANCEVENDERS()
            Call SAVERECORD()
        Next
        ' Returns to the first row once the pass ends.
        btnNavFirst_Click_1(sender, e)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' Stamps the reviewer name and today's date (dd-MM-yyyy) before saving.
        Me.TextBox8.Text = Module1.USERNAME
        Me.TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        Call SAVERECORD()

    End Sub

    ''' <summary>
    ''' Every save path ends here: commit the current edit, send the changes, then refresh VENDERS
    ''' and the label.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        If Me.OleDbConnection1.State = ConnectionState.Open Then Me.OleDbConnection1.Close()
        OleDbConnection1.Open()

        Dim dsChanges As New EgyDataset1
        bmp.EndCurrentEdit()
        ' GetChanges gives Nothing when no row is pending, and the Update is then skipped.
        dsChanges = EgyDataset1.GetChanges
        ' The error state is cleared so the check below sees only the Update's error.
        Err.Clear()
        If Not dsChanges Is Nothing Then OleDbDataAdapter1.Update(dsChanges)
        ' On failure the changes are left pending, so they can be saved again or rejected.
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description)
            OleDbConnection1.Close()
            Exit Sub
        End If
        ' Merging the sent copy back and accepting leaves every row Unchanged. The next GetChanges
        ' then returns only newer edits.
        EgyDataset1.Merge(dsChanges)
        EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
        ' Copies TextBox1 into VENDERS for the supplier in ComboBox2 when this is its latest move.
        Call UPDATENOWBALANCEVENDERS()
        Call RecordCount()
    End Sub
End Class
