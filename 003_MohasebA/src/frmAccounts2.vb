' Shows and edits a single general-balance record from the GENERALBALANCE table through a
' BindingManagerBase over the EgyDataset1 DataSet, which is filled on load through the typed
' dataset ds. The buttons add a row only when none exists, cancel edits, delete, save changes back
' through the adapter, and print. Deleting saves at once by calling the save handler. Two text
' boxes show totals that are recomputed as the amount fields change.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Public Class frmAccounts2
    Inherits System.Windows.Forms.Form
    Dim WithEvents bmp As BindingManagerBase
    Dim rpt As New rptAccounts3
    Dim EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1
    '===============================================================

    Sub LoadDataSet()
        On Error Resume Next
        ' Constraints are off while filling and merging so that rows failing constraints are
        ' loaded instead of raising an error; On Error Resume Next skips any failed step.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        ' Clearing first means a reload replaces the rows shown instead of adding to rows from an
        ' earlier load.
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub
    Private Sub frmAccounts2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring

        bmp = Me.BindingContext(EgyDataset1, "GENERALBALANCE")
        LoadDataSet()
        SHOWBUTTON()
    End Sub
    Private Sub editTOTALASSESTS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTOTALASSESTS.TextChanged, editTOTALASSESTS.TextChanged, editTOTALSALES.TextChanged, editTOTALLOSSES.TextChanged, editTOTALBANKS.TextChanged, editTOTALSTOCKS.TextChanged, editTOTALMONEY.TextChanged, editTOTALPURCHASES.Validated, editOTHERDEBITBALANCE.TextChanged, editOTHERCREDITBALANCE.TextChanged
        On Error Resume Next
        ' Val turns empty or non-numeric text into 0, and "Fixed" gives two decimals. For example,
        ' assets 1000, losses 200, sales 300 and the rest empty give 1100.00. The purchases field
        ' is wired to Validated, so TextBox2 picks up its change only when focus leaves it.
        TextBox1.Text = Format(Val(editTOTALASSESTS.Text) - Val(editTOTALLOSSES.Text) + Val(editTOTALSALES.Text) + Val(editTOTALBANKS.Text) + Val(editTOTALSTOCKS.Text) + Val(editOTHERDEBITBALANCE.Text), "Fixed")
        TextBox2.Text = Format(Val(editTOTALMONEY.Text) + Val(editTOTALPURCHASES.Text) + Val(editOTHERCREDITBALANCE.Text), "Fixed")
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim RECCOUNT As Double
        RECCOUNT = bmp.Count
        ' Only one balance record is allowed, so adding is refused once any row exists.
        If RECCOUNT >= 1 Then
            Dim RES As Integer = _
            MessageBox.Show("لايمكن اضافة اكثر من سجل ", _
                            "تحذير", _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Error, _
                             MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)

        Else

            editTOTALASSESTS.Text = 1
            bmp.EndCurrentEdit()
            ' AddNew appends a row and moves the position to it, and focus goes to the first field
            ' for entry.
            bmp.AddNew()
            editTOTALASSESTS.Focus()
        End If
    End Sub
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' Closing an already open connection first keeps Open from raising an error.
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim changes As EgyDataset1 = New EgyDataset1
        ' Ending the edit pushes the control values into the row so that GetChanges sees them;
        ' GetChanges returns Nothing when nothing is pending.
        bmp.EndCurrentEdit()
        changes = EgyDataset1.GetChanges
        If Not changes Is Nothing Then
            Err.Clear()
            OleDbDataAdapter1.Update(changes)
            ' Err is cleared before the update, so only an adapter failure reaches here; on
            ' failure the local changes stay pending.
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If

        EgyDataset1.Merge(changes)
        ' AcceptChanges marks all rows unchanged, so the next save does not send them again.
        EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
    End Sub
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
    End Sub
    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' Reverts every unsaved change in the dataset, not just the current row.
        EgyDataset1.RejectChanges()
    End Sub
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim RES As Integer = _
       MessageBox.Show("سبنم حذف السجل الحالى", _
                      "حذف سجل", _
                       MessageBoxButtons.YesNo, _
                       MessageBoxIcon.Error, _
                       MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' 6 is the value of DialogResult.Yes.
            If RES = 6 Then
                bmp.RemoveAt(bmp.Position)
                btnUpdate_Click_1(sender, e)
            Else
                Exit Sub

            End If
        End If
    End Sub
    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim FRM As New frmPrint
        rpt = New rptAccounts3
        ' Both report tables are pointed at MOHASEB.mdb in the application folder, whatever path
        ' the report holds.
        rpt.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
        FRM.CrystalReportViewer1.ReportSource = rpt
        FRM.CrystalReportViewer1.RefreshReport()
        FRM.Show()
    End Sub

End Class
