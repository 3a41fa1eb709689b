''' <summary>
''' Edits the STOCKSITEMS table through bound controls. On load, rows are read from the database
''' into a working dataset, and a binding manager tracks the current row for navigation, add, cancel
''' and delete. Every save goes through SAVERECORD, which commits the pending edit, writes only
''' changed rows back with the adapter, then accepts them locally. Leaving the item-code box checks
''' the database for a duplicate code before saving. The amount box is recomputed from quantity,
''' price and discount on each change, and button states follow global permission flags and the
''' current position.
''' </summary>
Public Class frmStocks2

    ''' <summary>
    ''' Bound to STOCKSITEMS in the Load handler. Navigation, add, delete and save all act on its
    ''' current position, and its PositionChanged event keeps the counter label and buttons in step.
    ''' </summary>
    Dim WithEvents bmp As BindingManagerBase
    Dim rpt As New rptStocks2
    Public EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    '--------------------------------------------------
    '--------------------------------------------------
    '--------------------------------------------------

    Private Sub frmStocks2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        '-------------
        bmp = Me.BindingContext(EgyDataset1, "STOCKSITEMS")
        LoadDataSet()
        '-------------
        RecordCount()
        SHOWBUTTON()
        '-----------------
        Call CALCULATOR()
        Call FILLCOMBO2()
        '----------------

    End Sub

    '-----------------------------

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The highest CODE is read before AddNew adds the new row. With a highest CODE of 7 the new
        ' CODE is 8.
        Dim MyCount As Double
        On Error Resume Next
        ' Val returns 0 for a blank or non-numeric CODE, so such rows never raise the maximum.
        ' With no rows MyCount stays 0 and the first code is 1.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            MyCount = Math.Max(MyCount, Val(RowView("CODE").ToString()))
        Next
        ' Commits any pending edit of the current row so it is kept when AddNew moves to the new
        ' row.
        bmp.EndCurrentEdit()
        bmp.AddNew()
        If MyCount = 0 Then editCODE.Text = 1 Else editCODE.Text = Val(MyCount) + 1
        editCODE.Focus()
    End Sub

    '-----------------------------------

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' The user name is put in the bound box before SAVERECORD ends the edit, so it is written
        ' with the row.
        TextBox6.Text = USERNAME
        SAVERECORD()

    End Sub
    '----------------------------------

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Discards only the current row's uncommitted edits. A row just created by AddNew is
        ' dropped.
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    '----------------------------------

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' Reverts all rows to their state at the last AcceptChanges, which SAVERECORD runs after
        ' each successful save, so only unsaved work is lost.
        EgyDataset1.RejectChanges()
        RecordCount()
    End Sub

    '----------------------------------

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim confirm As Integer
            ' Button2 makes No the default answer. The result is compared with vbYes, whose value
            ' equals DialogResult.Yes.
            confirm = MessageBox.Show("سبنم حذف السجل الحالى", _
            "حذف سجل", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Stop, _
            MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.RtlReading)
            If confirm = vbYes Then
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                ' RemoveAt only marks the row deleted in the dataset; SAVERECORD sends the delete
                ' to the database at once.
                SAVERECORD()
            Else
                Exit Sub
            End If
        End If

    End Sub

    '------------------------------------------------

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    '-------------------------------

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' CurrencyManager clamps Position to the row range, so Prev on the first row stays at 0.
        ' Setting Position also raises PositionChanged, which runs RecordCount too.
        bmp.Position = bmp.Position - 1
        RecordCount()
    End Sub

    '--------------------------------

    Private Sub btnNavNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        RecordCount()
    End Sub

    '------------------------------

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
        RecordCount()
    End Sub '-------------------------------
    '______________________________

    Private Sub bmp_PositionChanged() Handles bmp.PositionChanged
        On Error Resume Next
        ' Keeps the label and buttons right when the position moves without a navigation button,
        ' as after AddNew or RemoveAt.
        RecordCount()

    End Sub

    Sub LoadDataSet()
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        ' Constraints are off while Fill loads the rows. Merge into the untyped EgyDataset1 adds
        ' the tables it lacks, since MissingSchemaAction defaults to Add.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        ' Cleared first so rows from an earlier load do not stay beside the new ones.
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub

    Private Sub RecordCount()
        On Error Resume Next
        Dim ISFirst As Boolean = False
        Dim ISLast As Boolean = False
        Dim Position As Integer
        '-----------------
        Dim LocationCount As Integer
        LocationCount = bmp.Count
        '-----------------
        Position = bmp.Position + 1
        lblNavLocation.Text = Position.ToString & " من " & LocationCount.ToString
        '-----------------------------------------------------
        If bmp.Position > 0 Then ISFirst = True
        ' Next and Last compare against the current count of the bound rows, so rows added or
        ' deleted since load change this limit.
        If bmp.Position < (bmp.Count - 1) Then ISLast = True
        '----------------------------------------
        btnNavFirst.Enabled = ISFirst
        ' ISFirst is true when a row lies before the current one, and ISLast is true when a row
        ' lies after it.
        btnNavPrev.Enabled = ISFirst
        btnNavNext.Enabled = ISLast
        btnLast.Enabled = ISLast
        '----------------------------------------------------------
    End Sub

    '======================================================
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Each action button follows a global permission flag, not the data.
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub
    '========================================================
    Private Sub CALCULATOR()
        On Error Resume Next
        ' Discount is a percentage, and Val reads a blank box as 0. Quantity 4, price 25 and
        ' discount 10 give 100 × 90 / 100 = 90, shown as 90.00 by the Fixed format.
        editAMOUNT.Text = Format(((Val(editQUANTITY.Text) * Val(editPRICE.Text)) * (100 - Val(editDISCOUNT.Text)) / 100), "Fixed")
    End Sub

    Private Sub editQUANTITY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editQUANTITY.TextChanged, editPRICE.TextChanged, editDISCOUNT.TextChanged
        On Error Resume Next
        ' One handler serves all three boxes, so the amount also updates when moving between rows
        ' changes them.
        CALCULATOR()
    End Sub
    '========================================================
    Private Sub FILLCOMBO2()
        On Error Resume Next
        Dim dtsCategories1 As New DataSet
        Dim i As Integer
        ' Groups come from the database, so groups not yet saved are missing. Items are appended
        ' without clearing, and this runs once at load.
        Dim sql As String = "SELECT DISTINCT GROUPNAME FROM STOCKSITEMS"
        Dim adpCategory As New OleDb.OleDbDataAdapter(sql, OleDbConnection1)
        adpCategory.Fill(dtsCategories1)
        For i = 0 To dtsCategories1.Tables(0).Rows.Count - 1
            ComboBox1.Items.Add(dtsCategories1.Tables(0).Rows(i)(0))
        Next
        adpCategory.Dispose()
        '----------------------------------
    End Sub
#Region "كود مراجعة الحسابات"


    '================================================
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        TextBox8.Text = USERNAME
        ' Stamps the reviewer name and today's date as day-month-year, with two-digit day and
        ' month, then saves the row.
        TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        SAVERECORD()
    End Sub
#End Region
    '-------------------------------------------------
    Private Sub SEARCHFINDITEMS()
        On Error Resume Next
        '==============================================
        Dim cn As OleDb.OleDbConnection
        Dim DtAdapt As OleDb.OleDbDataAdapter
        Dim SQLSTring As String
        Dim sqldatset As DataSet
        ' A saved record that keeps its own stored code is saved without the duplicate check.
        Dim curRow As DataRow = CType(bmp.Current, DataRowView).Row
        ' A new row has no Original version, so it always goes to the database check. A loaded row
        ' with ITEMCODE 15 left at 15 is saved directly. If it is changed to 16 and 16 is stored,
        ' it gets the duplicate message.
        If curRow.HasVersion(DataRowVersion.Original) AndAlso Val(curRow("ITEMCODE", DataRowVersion.Original).ToString) = Val(editITEMCODE.Text) Then
            SAVERECORD()
            Exit Sub
        End If
        cn = New OleDb.OleDbConnection(constring)
        SQLSTring = "SELECT ITEMCODE  FROM STOCKSITEMS  WHERE (STOCKSITEMS.ITEMCODE)=?"
        sqldatset = New DataSet
        DtAdapt = New OleDb.OleDbDataAdapter(SQLSTring, cn)
        ' The single ? placeholder is filled by position, with the box text sent as a Double
        ' value.
        DtAdapt.SelectCommand.Parameters.Add("ITEMCODE", OleDb.OleDbType.Double).Value = editITEMCODE.Text
        sqldatset.Clear()
        DtAdapt.Fill(sqldatset, "STOCKSITEMS")
        ' Only stored rows are searched, so a code repeated in an unsaved row of EgyDataset1 is
        ' not caught here.
        If (sqldatset.Tables(0).Rows.Count > 0) Then
            MessageBox.Show("تم تسجيل بيانات الصنف سابقاً", "تكرار الصنف", _
             MessageBoxButtons.OK, _
             MessageBoxIcon.Error, _
             MessageBoxDefaultButton.Button2, _
             MessageBoxOptions.RtlReading)
            ' Nothing is saved; the row keeps its pending values until the code changes or the
            ' edit is cancelled.
            editITEMCODE.Focus()
            Exit Sub
        Else
            SAVERECORD()
        End If
        DtAdapt.Dispose()
        cn.Close()
    End Sub
    '-------------------------------------------------
    Private Sub SAVERECORD()
        On Error Resume Next
        If (OleDbConnection1.State = ConnectionState.Open) Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim ChangedRecords As EgyDataset1
        ChangedRecords = New EgyDataset1
        ' Pushes the values typed into the bound controls into the row; without this, GetChanges
        ' would miss the current edit.
        bmp.EndCurrentEdit()
        ChangedRecords = EgyDataset1.GetChanges()
        ' Under On Error Resume Next, a failed Update sets Err instead of raising. Err is cleared
        ' first so only that failure decides the branch.
        Err.Clear()
        If Not ChangedRecords Is Nothing Then OleDbDataAdapter1.Update(ChangedRecords)
        If Err.Number = 0 Then
            ' AcceptChanges marks every row unchanged, so the next GetChanges sends nothing twice.
            ' On failure the changes stay pending for another save or Cancel All.
            EgyDataset1.Merge(ChangedRecords)
            EgyDataset1.AcceptChanges()
        Else
            MessageBox.Show(Err.Description)
            Err.Clear()
        End If
        OleDbConnection1.Close()
        RecordCount()
    End Sub


    Private Sub editITEMCODE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles editITEMCODE.LostFocus
        On Error Resume Next
        ' Leaving the item-code box runs the duplicate check and, when it passes, saves the whole
        ' record to the database.
        SEARCHFINDITEMS()
    End Sub
End Class
