Imports System.Data.OleDb

''' <summary>
''' Stores' records: the STOCKS table, one row per store order, in bound boxes in the way of the
''' items' screen (frmStocks2). The adapter's commands are built in InitializeComponent.
''' </summary>
Public Class frmStocks1
    Private WithEvents bmp As BindingManagerBase
    Dim DSSTOCKS As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmStocks1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        bmp = Me.BindingContext.Item(DSSTOCKS, "STOCKS")
        OleDbDataAdapter1.Fill(DSSTOCKS)
        RecordCount()
        SHOWBUTTON()
    End Sub

    ''' <summary>
    ''' Shows the 1-based position, e.g. row index 2 of 5 reads "3 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        lblNavLocation.Text = (bmp.Position + 1).ToString & " من " & bmp.Count.ToString
        btnNavFirst.Enabled = bmp.Position > 0
        btnNavPrev.Enabled = bmp.Position > 0
        btnNavNext.Enabled = bmp.Position < bmp.Count - 1
        btnLast.Enabled = bmp.Position < bmp.Count - 1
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
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Read before AddNew, which adds the new row to the count. With 7 rows the new code is 8.
        Dim count As Double = bmp.Count
        On Error Resume Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        FIELDS(0).Text = count + 1
        FIELDS(1).Focus()
    End Sub

    ''' <summary>
    ''' Commits the box being edited and sends the added, changed and deleted rows to the table.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        FIELDS(15).Text = USERNAME
        bmp.EndCurrentEdit()
        OleDbDataAdapter1.Update(DSSTOCKS)
        RecordCount()
    End Sub

    ''' <summary>
    ''' Signs the current row off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(16).Text = USERNAME
        FIELDS(17).Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        DSSTOCKS.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            If MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading) = DialogResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                ' Saves at once, so the delete reaches the database without pressing save.
                btnUpdate_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        bmp.Position = bmp.Position - 1
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next
        bmp.Position = bmp.Count - 1
    End Sub
End Class
