' Edits the ASSETS table of a local database through bound controls, one record at a time.
' LoadDataSet fills a typed dataset and merges it into the dataset the controls bind to. bmp, the
' binding manager over that table, drives navigation and the position label. Add, delete and
' review all end in btnUpdate_Click_1, which writes pending changes back through the same adapter.
' Button availability comes from permission flags read in SHOWBUTTON, and printing opens a
' separate report viewer.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Public Class frmASSETS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tracks the current row of the ASSETS table in EgyDataset1; its PositionChanged event keeps
    ''' the navigation buttons in step.
    ''' </summary>
    Private WithEvents bmp As System.Windows.Forms.BindingManagerBase
    Dim rpt As New rptAssets

    ''' <summary>
    ''' Despite sharing a name with the typed dataset class, this is a plain DataSet and is the one
    ''' the form binds to; ds is only the fill target.
    ''' </summary>
    Dim EgyDataset1 As New Data.DataSet
    Dim ds As New EgyDataset1

    ''' <summary>
    ''' Fills ds, then replaces EgyDataset1's contents with it, so controls bound to EgyDataset1 see
    ''' the fresh rows without rebinding.
    ''' </summary>
    Public Sub LoadDataSet()
        On Error GoTo LoadFailed
        OleDbConnection1.ConnectionString = constring
        ' Constraints are off during Fill so rows can arrive in any order, and are turned back on
        ' once loading ends.
        ds.EnforceConstraints = False
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)

        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
        Exit Sub
LoadFailed:
        OleDbConnection1.Close()
        MessageBox.Show(Err.Description)
    End Sub

    Private Sub frmASSETS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The binding manager must exist before LoadDataSet and RecordCount run, since navigation
        ' and the label both read bmp.
        bmp = Me.BindingContext(EgyDataset1, "ASSETS")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
    End Sub

    Private Sub editLOSSPERCENT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editLOSSPERCENT.TextChanged, editAMOUNT.TextChanged
        On Error Resume Next
        ' Net amount is the amount less the loss percentage, shown with two decimals: amount 200
        ' and loss 15 give 200 × 85 / 100 = 170.00. Val turns empty or non-numeric text into 0, so
        ' a blank loss gives the full amount.
        editNETAMOUNT.Text = Format(Val(editAMOUNT.Text) * ((100 - Val(editLOSSPERCENT.Text)) / 100), "Fixed")
        RecordCount()
    End Sub
    Private Sub RecordCount()
        On Error Resume Next
        Dim IsFirstPosition As Boolean = False
        Dim Location As Integer
        Dim IsLastPosition As Boolean = False
        ' Position is zero-based, so the label shows Position + 1 against Count; with 4 rows at
        ' position 0 it reads 1 of 4.
        Dim RecordCount As Integer = bmp.Count
        Location = bmp.Position + 1

        lblNavLocation.Text = Location.ToString & " من " & RecordCount.ToString

        ' First and Previous are enabled only past the first row, Next and Last only before the
        ' last. With no rows Position is -1 and Count 0, so all four stay disabled.
        If bmp.Position > 0 Then
            IsFirstPosition = True
        End If

        If bmp.Position < (bmp.Count - 1) Then
            IsLastPosition = True
        End If

        btnNavFirst.Enabled = IsFirstPosition
        btnNavPrev.Enabled = IsFirstPosition
        btnNavNext.Enabled = IsLastPosition
        btnLast.Enabled = IsLastPosition
    End Sub
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Each button mirrors a permission flag defined outside this form.
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
        REVIEWERBUTTON.Enabled = BUTTONREVIEWER
    End Sub
    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' Previous and Next rely on RecordCount having disabled the buttons at the ends of the
        ' list.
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
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The highest code is read before AddNew adds the new row, so the new code is that plus one,
        ' e.g. a highest code of 5 gives code 6.
        Dim CO As Double = 0
        On Error Resume Next
        ' Scans every row in the bound list for the largest numeric CODE; Val makes blank or text
        ' codes count as 0.
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            CO = Math.Max(CO, Val(RowView("CODE").ToString()))
        Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        ' With no rows, or only codes of 0 or below, the new code starts at 1.
        If CO = 0 Then
            editCODE.Text = 1
        Else
            editCODE.Text = Val(CO) + 1
        End If
        editCODE.Focus()
    End Sub
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error GoTo SaveFailed
        TextBox6.Text = USERNAME
        ' Closing an already-open connection first keeps Open from raising an error.
        If OleDbConnection1.State = ConnectionState.Open Then
            OleDbConnection1.Close()
        End If
        OleDbConnection1.Open()
        Dim changes As New EgyDataset1
        bmp.EndCurrentEdit()
        ' GetChanges returns only added, modified and deleted rows, or Nothing when there are
        ' none; the adapter writes just those, and AcceptChanges then clears the row states.
        changes = EgyDataset1.GetChanges
        If Not changes Is Nothing Then
            OleDbDataAdapter1.Update(changes)
            EgyDataset1.Merge(changes)
        End If
        EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
        RecordCount()
        Exit Sub
SaveFailed:
        OleDbConnection1.Close()
        MessageBox.Show(Err.Description)
    End Sub
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        ' CancelCurrentEdit drops unsaved edits to the current row only, while RejectChanges under
        ' Cancel All rolls back every change since the last AcceptChanges.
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
            Dim Response As Integer
            Response = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If Response = vbYes Then
                ' The row is removed from the bound list and the save routine runs at once, so
                ' deletion reaches the database without a separate save.
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                btnUpdate_Click_1(sender, e)
            Else
                Exit Sub
            End If
        End If
    End Sub
    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim rptview As New frmPrint
        rpt = New rptAssets

        ' Both report tables are pointed at the database file in the application's startup folder
        ' before the viewer loads the report.
        rpt.Database.Tables.Item(0).Location = System.Windows.Forms.Application.StartupPath & "\MOHASEB.mdb"

        rpt.Database.Tables.Item(1).Location = System.Windows.Forms.Application.StartupPath & "\MOHASEB.mdb"
        rptview.CrystalReportViewer1.ReportSource = rpt
        rptview.CrystalReportViewer1.RefreshReport()
        rptview.Show()
    End Sub
    Private Sub REVIEWERBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next

        ' Records the reviewer's name and today's date in day-month-year form, then saves through
        ' the same routine as Update.
        TextBox8.Text = USERNAME
        TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click_1(sender, e)

    End Sub
End Class
