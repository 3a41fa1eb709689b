' A record browser and editor for the SALESEMPLOYEES table, with a Crystal report for printing.
' Load sets the connection string, binds bmp to that table in EgyDataset1, fills it through
' LoadDataSet, then sets the navigation and permission buttons. Edits stay in EgyDataset1 until
' btnUpdate_Click sends GetChanges through OleDbDataAdapter1 and accepts them, while the two
' cancel buttons discard them instead. Each navigation or edit ends with RecordCount, so the label
' and arrow buttons follow bmp. Every handler uses On Error Resume Next, so a failing statement is
' skipped and the later ones still run.
Option Strict Off
Option Explicit On 
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmCustomers4
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets bmp_PositionChanged refresh the label whenever the position moves, including
    ''' moves made by AddNew or RemoveAt.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    Private rpt As New rptCustomers4
    Private EgyDataset1 As New DataSet
    Private ds As New EgyDataset1

    ''' <summary>
    ''' Rows are filled into ds with its constraints switched off, then copied into EgyDataset1, the
    ''' set the controls are bound to; ds has its constraints switched back on afterwards.
    ''' </summary>
    Sub LoadDataSet()
        On Error Resume Next
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub

    Private Sub frmCustomers4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.OleDbConnection1.ConnectionString = constring
        ' The binding is made before LoadDataSet, so the rows merged in later show up through bmp.
        bmp = Me.BindingContext(EgyDataset1, "SALESEMPLOYEES")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub


    ''' <summary>
    ''' With 5 rows at position 0 the label reads "1 من 5", First and Prev are disabled and Next and
    ''' Last are enabled; with no rows it reads "0 من 0" and all four are disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim TargetFirst As Boolean = False
        Dim TargetLast As Boolean = False
        Dim POS As Integer
        Dim RecCount As Integer
        RecCount = bmp.Count
        POS = bmp.Position + 1

        lblNavLocation.Text = POS.ToString & " من " & RecCount.ToString
        If bmp.Position > 0 Then
            TargetFirst = True
        End If
        If bmp.Position < RecCount - 1 Then
            TargetLast = True
        End If
        btnNavFirst.Enabled = TargetFirst
        btnNavPrev.Enabled = TargetFirst
        btnNavNext.Enabled = TargetLast
        btnLast.Enabled = TargetLast

    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
    End Sub
    
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Codes are read before AddNew, so the new code is one more than the highest existing
        ' code: with codes 1, 2 and 5 the new record gets code 6.
        On Error Resume Next
        bmp.EndCurrentEdit()
        Dim MaxCode As Double = 0
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            MaxCode = Math.Max(MaxCode, Val(RowView("CODE").ToString()))
        Next
        ' If the list is empty, MaxCode stays 0 and the new record gets code 1.
        bmp.AddNew()
        If MaxCode = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = MaxCode + 1
        End If
        editCODE.Focus()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        If OleDbConnection1.State = ConnectionState.Open Then
            OleDbConnection1.Close()
        End If

        OleDbConnection1.Open()
        Dim dsTemp As New EgyDataset1
        ' Ending the current edit first puts changes to the row on screen into what GetChanges
        ' returns.
        bmp.EndCurrentEdit()
        dsTemp = EgyDataset1.GetChanges()

        If Not dsTemp Is Nothing Then
            ' Clearing Err here means the check below sees only an error from Update, not one from
            ' an earlier statement.
            Err.Clear()
            OleDbDataAdapter1.Update(dsTemp)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If


        EgyDataset1.Merge(dsTemp)
        ' AcceptChanges marks the saved rows as unchanged, so the next GetChanges does not send
        ' them again.
        EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
        RecordCount()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Only the edit of the current row is undone; btnCancelAll_Click rejects every unsaved
        ' change in EgyDataset1.
        bmp.CancelCurrentEdit()
        RecordCount()

    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset1.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Res As Integer
        On Error Resume Next
        If bmp.Count > 0 Then
            Res = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' 6 is the value of DialogResult.Yes. The removal is written to the database at once
            ' through btnUpdate_Click.
            If Res = 6 Then
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                btnUpdate_Click(sender, e)
            Else : Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim FRM As New frmPrint
        rpt = New rptCustomers4
        ' Both report tables are pointed at MOHASEB.mdb in the application's startup folder.
        rpt.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
        FRM.CrystalReportViewer1.ReportSource = rpt
        FRM.CrystalReportViewer1.RefreshReport()
        FRM.Show()

    End Sub


    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' Prev is disabled by RecordCount at the first record, so this step is not offered there.
        bmp.Position -= 1
        RecordCount()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position += 1
        RecordCount()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        ' With 5 rows this moves to position 4.
        bmp.Position = bmp.Count - 1
        RecordCount()
    End Sub


End Class
