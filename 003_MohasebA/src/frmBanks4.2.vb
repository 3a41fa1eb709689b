' Edits letter-of-credit records and their category lines, held together in EgyDataset5 and
' reached through two binding managers, bmp for LETTEROFCREDITS and bmp1 for
' LETTEROFCREDITSCATEGORIES. On load the managers are bound, LoadDataSet fills a temporary typed
' dataset and merges it into EgyDataset5, then the navigation state, permission buttons and three
' lookup combos are set. Editing amount fields reruns calculation, and SumAmount asks the database
' for the line subtotal of the current LOCNUMBER. Save sends only changed rows through both
' adapters, and btnUpdate saves, reloads, restores the position, recomputes and saves again. Every
' routine uses On Error Resume Next, so a failing statement is skipped and the routine carries on.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Data
Partial Public Class frmBanks4

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared by both binding managers and the category grid; LoadDataSet refreshes it in place
    ''' with Clear and Merge, so the bindings keep pointing at the same object.
    ''' </summary>
    Dim EgyDataset5 As DataSet

    Private Sub Save()
        On Error Resume Next
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()

        Dim myChangedRecords As New EgyDataSet5

        ' Both managers must end their edits first, or the value still being typed would not be in
        ' the dataset when GetChanges runs.
        bmp.EndCurrentEdit()
        bmp1.EndCurrentEdit()

        ' GetChanges returns Nothing when no row is added, changed or deleted, and then no update
        ' is attempted.
        myChangedRecords = EgyDataset5.GetChanges()

        If Not myChangedRecords Is Nothing Then
            ' Cleared so that Err.Number below reflects only the two Update calls. If either
            ' fails, the message is shown and the rows stay marked as changed for the next try.
            Err.Clear()
            OleDbDataAdapter1.Update(myChangedRecords)
            OleDbDataAdapter2.Update(myChangedRecords)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
            ' Merge copies back values set during the update, then AcceptChanges marks every row
            ' unchanged so the next Save does not send it again.
            EgyDataset5.Merge(myChangedRecords)
            EgyDataset5.AcceptChanges()

        End If
        OleDbConnection1.Close()
    End Sub

    Sub LoadDataSet()
        Dim myChangedRecords As New EgyDataSet5

        On Error Resume Next
        ' Turned off because the two tables are filled one after the other, so rows are not
        ' rejected by keys or relations while only half the data is present.
        myChangedRecords.EnforceConstraints = False

        OleDbConnection1.ConnectionString = constring
        OleDbConnection1.Open()

        OleDbDataAdapter1.Fill(myChangedRecords)
        OleDbDataAdapter2.Fill(myChangedRecords)

        ' The grid is detached before Clear and rebound through the relation path, so it shows
        ' only the category lines of the current LETTEROFCREDITS row.
        grdLETTEROFCREDITSCATEGORIES.DataSource = Nothing
        EgyDataset5.Clear()
        EgyDataset5.Merge(myChangedRecords)
        grdLETTEROFCREDITSCATEGORIES.SetDataBinding(EgyDataset5, "LETTEROFCREDITS.LETTEROFCREDITSLOCCATEGORIES")
        SumAmount()
        myChangedRecords.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub

    Private Sub frmBanks4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Both managers are bound before LoadDataSet, because RecordCount and Save read them. The
        ' combos are filled last; each Fill opens and closes OleDbConnection1 itself.
        bmp = Me.BindingContext(EgyDataset5, "LETTEROFCREDITS")
        bmp1 = Me.BindingContext(EgyDataset5, "LETTEROFCREDITSCATEGORIES")

        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
        FILLCOMBO3()
        FILLCOMBO4()
        FILLCOMBO1()
    End Sub

    ''' <summary>
    ''' Val reads the leading number of each box, so empty or non-numeric text counts as 0, and
    ''' "Fixed" gives two decimals. Example: subtotal 1000 at rate 15.5 gives 15500.00, a 14 sales
    ''' percent gives 2170.00 and a 5 percent gives 775.00. With no charges the total is 16275.00,
    ''' and the sum total adds the sales tax to reach 18445.00.
    ''' </summary>
    Private Sub calculation()
        On Error Resume Next
        editLOCVALUEEGYPTION.Text = Format(Val(editSUBTOTAL.Text) * Val(editLOCCURRENCYRATE.Text), "Fixed")
        editLOCSALESTAX.Text = Format(Val(editLOCVALUEEGYPTION.Text) * Val(editLOCPSALES.Text) / 100, "Fixed")
        editLOCCOMINDSTAX.Text = Format(Val(editLOCVALUEEGYPTION.Text) * Val(editLOCPCOMINDS.Text) / 100, "Fixed")
        editLOCTOTAL.Text = Format(Val(editLOCVALUEEGYPTION.Text) + Val(editLOCCOMINDSTAX.Text) + Val(editLOCCHARGEBANK.Text) + Val(editLOCCHARGECUSTOMS.Text) + Val(editLOCCHARGESENDDOCUMENTS.Text) + Val(editLOCCHARGETRANSPORT.Text) + Val(editLOCENVIRONMENT.Text) + Val(editLOCOTHERCHARGE.Text), "Fixed")
        editLOCSUMTOTAL.Text = Format(Val(editLOCTOTAL.Text) + Val(editLOCSALESTAX.Text), "Fixed")
        RecordCount()
    End Sub

    ''' <summary>
    ''' The two percentage boxes and the other-charge box are not in this list, so editing only
    ''' those does not recompute until one of these boxes changes.
    ''' </summary>
    Private Sub editSUBTOTAL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editSUBTOTAL.TextChanged, editLOCCURRENCYRATE.TextChanged, editLOCCHARGEBANK.TextChanged, editLOCCHARGECUSTOMS.TextChanged, editLOCCHARGESENDDOCUMENTS.TextChanged, editLOCCHARGETRANSPORT.TextChanged, editLOCENVIRONMENT.TextChanged
        On Error Resume Next
        calculation()

    End Sub

    Private Sub SumAmount()
        On Error Resume Next
        Dim SearchString As String
        Dim myOleDbDataAdapter1 As OleDb.OleDbDataAdapter
        Dim myOleDbConnection As OleDb.OleDbConnection
        Dim myDataSet As DataSet
        ' Each line is price times quantity less its discount percent: price 50, quantity 4 and
        ' discount 10 gives 200 * 90 / 100 = 180. OleDb binds the single ? by position, so the
        ' parameter name is only a label.
        SearchString = "SELECT Sum((UNITPRICE * QUANTITY) * (100 - DISCOUNT) / 100 ) AS SUMSUBTOTALS FROM LETTEROFCREDITSCATEGORIES WHERE LOCNUMBER = ? GROUP BY LOCNUMBER"
        myOleDbConnection = New OleDb.OleDbConnection(constring)
        myDataSet = New DataSet
        myOleDbDataAdapter1 = New OleDb.OleDbDataAdapter(SearchString, myOleDbConnection)
        myOleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@LOCNUMBER", editLOCNUMBER.Text)
        myDataSet.Clear()
        myOleDbDataAdapter1.Fill(myDataSet)
        ' A LOCNUMBER with no lines returns no group row, and editSUBTOTAL then keeps its previous
        ' text.
        If myDataSet.Tables(0).Rows.Count > 0 Then
            ' Setting this box raises its TextChanged handler, which reruns calculation.
            editSUBTOTAL.Text = myDataSet.Tables(0).Rows(0).Item(0)

        End If
        myOleDbDataAdapter1.Dispose()
        myOleDbConnection.Close()

    End Sub

    ''' <summary>
    ''' At position 0 of 3 the label reads 1 and 3, and First and Prev are disabled. With no rows,
    ''' Position is -1 and Count is 0, so the label shows 0 and all four buttons are disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim bPrvs As Boolean = False
        Dim CurrcntRcd As Integer
        Dim bNext As Boolean = False
        Dim TotalCount As Integer
        TotalCount = bmp.Count
        CurrcntRcd = bmp.Position + 1
        lblNavLocation.Text = CurrcntRcd.ToString & " من " & TotalCount.ToString
        If bmp.Position > 0 Then bPrvs = True
        If bmp.Position < (bmp.Count - 1) Then bNext = True
        btnNavFirst.Enabled = bPrvs
        btnNavPrev.Enabled = bPrvs
        btnNavNext.Enabled = bNext
        btnLast.Enabled = bNext
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT

    End Sub

    ''' <summary>
    ''' Items are appended without clearing the list, so each combo filler is meant to run once,
    ''' from Load.
    ''' </summary>
    Private Sub FILLCOMBO4()
        On Error Resume Next
        Dim SQL As String
        Dim mRset4 As New DataSet
        Dim mAdapt4 As OleDb.OleDbDataAdapter
        Dim x4 As Integer
        SQL = "SELECT DISTINCT VENDERNAME FROM VENDERS"
        mAdapt4 = New OleDb.OleDbDataAdapter(SQL, OleDbConnection1)
        mAdapt4.Fill(mRset4)
        For x4 = 0 To mRset4.Tables.Item(0).Rows.Count - 1 Step 1
            ComboBox4.Items.Add(mRset4.Tables.Item(0).Rows(x4).Item(0))
        Next
        mAdapt4.Dispose()
    End Sub

    Private Sub FILLCOMBO3()
        On Error Resume Next
        Dim SQL As String
        Dim mRset3 As New DataSet
        Dim mAdapt3 As OleDb.OleDbDataAdapter
        Dim x3 As Integer
        SQL = "SELECT DISTINCT BANKNAME FROM BANKS"
        mAdapt3 = New OleDb.OleDbDataAdapter(SQL, OleDbConnection1)
        mAdapt3.Fill(mRset3)
        For x3 = 0 To mRset3.Tables.Item(0).Rows.Count - 1 Step 1
            ComboBox3.Items.Add(mRset3.Tables.Item(0).Rows(x3).Item(0))
        Next
        mAdapt3.Dispose()
    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim c As Double
        ' The highest code is read before AddNew, so the new row is not included. A highest code
        ' of 7 gives the new row code 8.
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            c = Math.Max(c, Val(RowView("CODE").ToString()))
        Next
        ' The current edit is committed before AddNew so it is not discarded by the new row.
        bmp.EndCurrentEdit()
        bmp.AddNew()

        ' c stays 0 when there are no rows or no numeric codes, and numbering then starts at 1.
        If c = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = Val(c) + 1
        End If
        editCODE.Focus()
    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Static RecPosition As Integer
        On Error Resume Next
        TextBox6.Text = USERNAME
        ' The position is kept because reloading clears and merges the dataset. The second
        ' SumAmount, calculation and Save store totals computed from the freshly saved lines.
        RecPosition = bmp.Position
        SumAmount()
        Save()
        RecordCount()
        LoadDataSet()
        bmp.Position = RecPosition
        SumAmount()
        calculation()
        Save()

    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Discards only the uncommitted edit of the current row. The whole-set cancel below
        ' reverts every row changed since the last accepted state.
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset5.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim custom As Integer
            ' Button2 makes No the default. The answer is compared with MsgBoxResult.Yes, which
            ' has the same value as DialogResult.Yes.
            custom = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If custom = MsgBoxResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                ' The removal is written at once through the full update cycle.
                btnUpdate_Click_1(sender, e)
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' CurrencyManager clamps Position to the valid range, so stepping before the first or past
        ' the last row leaves it in place.
        bmp.Position -= 1
        RecordCount()
    End Sub

    Private Sub btnNavNext_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position += 1
        RecordCount()
    End Sub

    Private Sub btnLast_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
        RecordCount()
    End Sub

    Private Sub editLOCNUMBER_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles editLOCNUMBER.LostFocus
        On Error Resume Next
        ' The header row is sent to the database each time the number box is left.
        Save()
    End Sub

    Private Sub FILLDATAGRID()
        On Error Resume Next
        Dim myOleDbDataAdapter1 As OleDb.OleDbDataAdapter
        Dim myOleDbConnection As OleDb.OleDbConnection
        Dim myDataSet As DataSet
        Dim SearchString As String
        SearchString = "SELECT DISTINCT ITEMCODE,ITEMNAME,PRICE FROM STOCKSITEMS WHERE ITEMNAME = ?"
        myOleDbConnection = New OleDb.OleDbConnection(constring)
        myDataSet = New DataSet
        myOleDbDataAdapter1 = New OleDb.OleDbDataAdapter(SearchString, myOleDbConnection)
        ' The combo text is matched with one trailing space appended.
        myOleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@ITEMNAME", ComboBox1.Text & " ")
        myDataSet.Clear()
        myOleDbDataAdapter1.Fill(myDataSet)
        If myDataSet.Tables(0).Rows.Count > 0 Then
            ' Only on a match, the current grid row gets the name in column 1, ITEMCODE in column
            ' 2 and PRICE in column 3.
            grdLETTEROFCREDITSCATEGORIES.Item(grdLETTEROFCREDITSCATEGORIES.CurrentRowIndex, 1) = ComboBox1.Text
            grdLETTEROFCREDITSCATEGORIES.Item(grdLETTEROFCREDITSCATEGORIES.CurrentRowIndex, 2) = myDataSet.Tables(0).Rows(0).Item(0)
            grdLETTEROFCREDITSCATEGORIES.Item(grdLETTEROFCREDITSCATEGORIES.CurrentRowIndex, 3) = myDataSet.Tables(0).Rows(0).Item(2)
        End If
        myOleDbDataAdapter1.Dispose()
        myOleDbConnection.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        FILLDATAGRID()
    End Sub

    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim SQL As String
        Dim mRset1 As New DataSet
        Dim mAdapt1 As OleDb.OleDbDataAdapter
        Dim x1 As Integer
        SQL = "SELECT DISTINCT ITEMNAME FROM STOCKSITEMS"
        mAdapt1 = New OleDb.OleDbDataAdapter(SQL, OleDbConnection1)
        mAdapt1.Fill(mRset1)
        For x1 = 0 To mRset1.Tables.Item(0).Rows.Count - 1 Step 1
            ComboBox1.Items.Add(mRset1.Tables.Item(0).Rows(x1).Item(0))
        Next
        mAdapt1.Dispose()
    End Sub


    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        TextBox8.Text = USERNAME
        ' Stamps the reviewer and today's date as dd-MM-yyyy, then runs the same save and reload
        ' cycle as the update button.
        TextBox9.Text = Format((Now.Date), "dd-MM-yyyy")
        btnUpdate_Click_1(sender, e)
    End Sub

End Class
