''' <summary>
''' Binds the form's controls through a binding manager to the VENDERS table of a dataset, and lets
''' the user browse, add, edit, delete and print supplier records. On load, rows are filled from an
''' OLE DB adapter into a typed dataset and then merged into the bound dataset. Every navigation or
''' edit ends in RecordCount, which refreshes the position label and which move buttons are enabled.
''' Saving sends only the changed rows back through the same adapter, and deleting a row saves at
''' once.
''' </summary>
Public Class frmSuppliers3
    Dim rpt As New rptSuppliers4
    Dim EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Constraints are off during the fill so rows that break the typed dataset's keys can still
    ''' load. The bound dataset is cleared before the merge so that a reload replaces its rows
    ''' rather than adding to them.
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
    Private WithEvents bmp As BindingManagerBase
    ''' <summary>
    ''' The connection string must be set before LoadDataSet opens the connection, and the binding
    ''' manager must exist before RecordCount reads it.
    ''' </summary>
    Private Sub frmSuppliers3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        bmp = Me.BindingContext.Item(EgyDataset1, "VENDERS")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
    End Sub
    ''' <summary>
    ''' Shows the 1-based position against the row count: the third of 5 rows shows "3 من 5". First
    ''' and Previous are enabled only after the first row, and Next and Last only before the last.
    ''' With no rows, Position is -1, so the label reads "0 من 0" and all four buttons are disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim b As Boolean = False
        Dim b_last As Boolean = False
        Dim count, pos As Integer
        count = bmp.Count
        pos = bmp.Position + 1
        lblNavLocation.Text = pos.ToString & " من " & count.ToString
        If bmp.Position > 0 Then
            b = True
        End If
        If bmp.Position < bmp.Count - 1 Then
            b_last = True
        End If
        btnNavFirst.Enabled = b
        btnNavPrev.Enabled = b
        btnNavNext.Enabled = b_last
        btnLast.Enabled = b_last
    End Sub
    ''' <summary>
    ''' Keeps the label and buttons in step whenever the position moves, including through AddNew
    ''' and RemoveAt.
    ''' </summary>
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' BUTTONADD, BUTTONDELETE and BUTTONEDIT are read only here, when the form loads.
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
    End Sub
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim count As Double
        ' The highest code is read before AddNew adds the new row. With a highest code of 7 the new
        ' code is 8.
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            ' Val gives 0 for a non-numeric code, so such codes never raise the maximum.
            count = Math.Max(count, Val(RowView("CODE").ToString()))
        Next

        ' The pending edit is committed first so that AddNew does not drop it.
        bmp.EndCurrentEdit()
        bmp.AddNew()
        ' count stays 0 when there are no rows or no numeric codes, so the first code is 1.
        If count = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = val(count) + 1
        End If

        editNOTES.Text = "0"

        editCODE.Focus()

    End Sub
    ''' <summary>
    ''' Commits the current edit and sends only the added, changed and deleted rows through the
    ''' adapter. On an adapter error the message is shown and the changes stay pending so they can
    ''' be saved again. Otherwise the rows are merged back and all changes accepted, so the next
    ''' GetChanges starts empty.
    ''' </summary>
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim Dseditor As New EgyDataset1
        bmp.EndCurrentEdit()
        Dseditor = EgyDataset1.GetChanges()
        If Not Dseditor Is Nothing Then
            Err.Clear()
            OleDbDataAdapter1.Update(Dseditor)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description)
                OleDbConnection1.Close()
                Exit Sub
            End If
        End If
        EgyDataset1.Merge(Dseditor)
        EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
        RecordCount()

    End Sub
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' Undoes only the edit on the current row, whereas btnCancelAll rejects every unsaved
        ' change.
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
        Dim a As Integer
        If Me.bmp.Count > 0 Then
            a = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If a = DialogResult.Yes Then
                ' The row is removed from the bound list and then saved through btnUpdate_Click_1,
                ' so no separate save is needed.
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                btnUpdate_Click_1(sender, e)
            Else : Exit Sub
            End If
        End If
    End Sub
    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim prt As New frmPrint
        rpt = New rptSuppliers4
        ' Both report tables read MOHASEB.mdb beside the executable, not the form's unsaved rows.
        rpt.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
        prt.CrystalReportViewer1.ReportSource = rpt
        prt.CrystalReportViewer1.RefreshReport()
        prt.Show()
    End Sub
    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub
    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' The button enabling in RecordCount keeps this move inside the row range.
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

End Class
