''' <summary>
''' Shows the rows of the "USERS" table one at a time through the binding manager bmp, reading them
''' over an OLE DB connection and writing edits back. On load it sets the connection string, binds
''' bmp to EgyDataset1's "USERS" table, fills the data and then refreshes the position label and
''' buttons. Each navigation and edit handler ends with RecordCount, so the label and button states
''' follow the current row. Saving sends only the changed rows through the adapter and then accepts
''' all changes, and deleting saves right away.
''' </summary>
Public Class frmUsers

    ''' <summary>
    ''' WithEvents lets bmp_PositionChanged refresh the counter whenever the position moves,
    ''' including moves made by bound controls.
    ''' </summary>
    Dim WithEvents bmp As BindingManagerBase

    Dim EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Fills ds and then copies its rows into EgyDataset1, which the form's bindings read.
    ''' Constraints are turned off while filling.
    ''' </summary>
    Sub LoadDataSet()
        On Error GoTo LoadFailed

        ds.EnforceConstraints = False
        OleDbConnection1.Open()

        OleDbDataAdapter1.Fill(ds)
        ' Clearing before the merge makes a reload replace the bound rows rather than add to them.
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
        Exit Sub
LoadFailed:
        MessageBox.Show(Err.Description)
        OleDbConnection1.Close()
    End Sub


    Private Sub RecordCount()
        On Error Resume Next
        Dim CurNo As Integer

        Dim EnableBack As Boolean = False
        Dim EnableNext As Boolean = False

        ' Position is zero-based. For example, position 0 of 5 rows shows "1 من 5". On an empty
        ' list the position is -1, so both tests below fail and all four buttons are disabled.
        CurNo = bmp.Position + 1

        lblNavLocation.Text = CurNo.ToString & " من " & bmp.Count.ToString

        If bmp.Position > 0 Then EnableBack = True

        If bmp.Position < bmp.Count - 1 Then EnableNext = True

        btnNavFirst.Enabled = EnableBack
        btnNavPrev.Enabled = EnableBack
        btnNavNext.Enabled = EnableNext
        btnLast.Enabled = EnableNext

    End Sub

    Private Sub frmUsers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        OleDbConnection1.ConnectionString = constring

        bmp = Me.BindingContext.Item(EgyDataset1, "USERS")

        LoadDataSet()
        RecordCount()

    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim x As Double
        On Error Resume Next
        ' Finds the highest numeric MOHASEBCODE among the bound rows. Val turns non-numeric text
        ' into 0. For codes 3 and 7, x is 7 and the new row gets 8; with no rows it gets 1. The
        ' scan runs before AddNew, so the blank row is not counted.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            x = Math.Max(x, Val(RowView("MOHASEBCODE").ToString()))
        Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        If x = 0 Then
            TextBox1.Text = 1
        Else
            TextBox1.Text = Val(x) + 1
        End If
        TextBox1.Focus()

    End Sub

    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error GoTo UpdateFailed

        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim changes As New EgyDataset1

        ' Commits the row being typed into so that GetChanges includes it.
        bmp.EndCurrentEdit()
        changes = Me.EgyDataset1.GetChanges
        ' GetChanges returns Nothing when no row changed, so the adapter is only called when there
        ' is work.
        If Not changes Is Nothing Then
            OleDbDataAdapter1.Update(changes)
            EgyDataset1.Merge(changes)
        End If
        ' Marks every row unchanged so the next save does not send them again.
        EgyDataset1.AcceptChanges()

        OleDbConnection1.Close()

        RecordCount()
        Exit Sub
UpdateFailed:
        MessageBox.Show(Err.Description)
        OleDbConnection1.Close()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Undoes only the current row's pending edit. RejectChanges below reverts every change
        ' since the last accept.
        bmp.CancelCurrentEdit()
        RecordCount()
    End Sub

    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset1.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim msg As Integer
            msg = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If msg = MsgBoxResult.Yes Then
                ' Removing the row only marks it deleted in the data set. The save call that
                ' follows sends the deletion to the database.
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                btnUpdate_Click_1(sender, e)
            Else : Exit Sub
            End If
        End If

    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub btnLast_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        On Error Resume Next

        bmp.Position = bmp.Count - 1
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next

        ' RecordCount disables the previous and next buttons at the ends, which keeps these steps
        ' within the list.
        bmp.Position = bmp.Position - 1
        RecordCount()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        On Error Resume Next
        bmp.Position = bmp.Position + 1
        RecordCount()
    End Sub

End Class
