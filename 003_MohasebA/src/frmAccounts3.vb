' A Windows form that edits the single row of the INCOMEMENU table from the Access database and
' computes the income statement totals as the user types. On load, the connection string is set, a
' binding manager is bound to the in-memory table and the data is filled. The add, delete and
' update buttons write changes back through the OLE DB adapter, and the print button shows a
' Crystal report that reads the same database file.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Public Class frmAccounts3
    Inherits System.Windows.Forms.Form
    Dim WithEvents bmp As BindingManagerBase
    Private rpt As rptIAccounts4 = New rptIAccounts4
    Dim EgyDataset1 As DataSet = New DataSet
    Private ds As New EgyDataset1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The fill goes into the typed set ds with constraints off, then its rows are merged into
    ''' EgyDataset1, which is the set the controls are bound to. Errors are skipped, so a failed
    ''' fill leaves the form empty instead of stopping it.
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
    Private Sub frmAccounts3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        OleDbConnection1.ConnectionString = constring
        bmp = Me.BindingContext(Me.EgyDataset1, "INCOMEMENU")
        Call LoadDataSet()
        SHOWBUTTON()
    End Sub

    ''' <summary>
    ''' Each box is read with Val, so blank or non-numeric text counts as 0. Each result is
    ''' formatted "Fixed", with two decimals. Example: net sales 1000 and sales charge 200 give
    ''' 800.00; charges 100+50+50 give 200.00; benefits 30+20+0 give 50.00; the net total is
    ''' 800+50-200 = 650.00; other limits 0 keeps 650.00 before tax; tax 65 leaves 585.00.
    ''' </summary>
    Private Sub editINCOMETAX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editSALESCHARGE.TextChanged, editPAYMENTCHARGE.TextChanged, editOTHERLIMITS.TextChanged, editOTHERBENEFIT.TextChanged, editNETSALES.TextChanged, editNETTOTALSALESBENEFITS.TextChanged, editNETTOTALBENEFITSAFTERTAX.TextChanged, editNETTOTALBENEFITS.TextChanged, editMONEYBENEFIT.TextChanged, editLIMITS.TextChanged, editINCOMETAX.TextChanged, editINCOMETAX.TextChanged, editGENERALCHARGE.TextChanged, editCREDITSBENEFIT.TextChanged, editTOTALCHARGES.TextChanged
        On Error Resume Next
        editNETTOTALSALESBENEFITS.Text = Format(Val(editNETSALES.Text) - Val(editSALESCHARGE.Text), "Fixed")
        editTOTALCHARGES.Text = Format(Val(editGENERALCHARGE.Text) + Val(editPAYMENTCHARGE.Text) + Val(editLIMITS.Text), "Fixed")
        editTOTALBENEFITS.Text = Format(Val(editMONEYBENEFIT.Text) + Val(editCREDITSBENEFIT.Text) + Val(editOTHERBENEFIT.Text), "Fixed")
        editNETTOTALBENEFITS.Text = Format(Val(editNETTOTALSALESBENEFITS.Text) + Val(editTOTALBENEFITS.Text) - Val(editTOTALCHARGES.Text), "Fixed")
        editNETTOTALBENEFITSBEFORETAX.Text = Format(Val(editNETTOTALBENEFITS.Text) + Val(editOTHERLIMITS.Text), "Fixed")
        editNETTOTALBENEFITSAFTERTAX.Text = Format(Val(editNETTOTALBENEFITSBEFORETAX.Text) - Val(editINCOMETAX.Text), "Fixed")
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        btnAdd.Enabled = BUTTONADD
        btnDelete.Enabled = BUTTONDELETE
        btnUpdate.Enabled = BUTTONEDIT
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The table holds at most one row, so adding is refused once any row exists.
        Dim myx As Double = bmp.Count
        If myx >= 1 Then
            MessageBox.Show("لايمكن اضافة اكثر من سجل ", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        editNETSALES.Text = 1
        ' Pending edits are committed before the new row is added, so they are not lost.
        bmp.EndCurrentEdit()
        bmp.AddNew()
        editNETSALES.Focus()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        OleDbConnection1.Open()
        Dim tempDS As New EgyDataset1
        ' The current edit is ended first, so the row being typed into is included in GetChanges.
        bmp.EndCurrentEdit()
        tempDS = Me.EgyDataset1.GetChanges
        If Not tempDS Is Nothing Then
            OleDbDataAdapter1.Update(tempDS)
        End If
        EgyDataset1.Merge(tempDS)
        ' Under On Error Resume Next, Err keeps any failure from the steps above, so changes are
        ' accepted only when no step failed.
        If Err.Number = 0 Then EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
    End Sub

    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        EgyDataset1.RejectChanges()
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim idx As Integer
            idx = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' A result of 6 is DialogResult.Yes.
            If idx = 6 Then
                bmp.RemoveAt(bmp.Position)
                ' The removal is saved at once, not left pending.
                btnUpdate_Click(sender, e)
            Else : Exit Sub
            End If
        End If
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim frmreport As frmPrint = New frmPrint
        ' A new report is built on each click, and its first two tables are pointed at the
        ' database file in the application folder.
        rpt = New rptIAccounts4
        rpt.Database.Tables(0).Location = Application.StartupPath & "\MOHASEB.mdb"
        rpt.Database.Tables(1).Location = Application.StartupPath & "\MOHASEB.mdb"
        frmreport.CrystalReportViewer1.ReportSource = rpt
        frmreport.CrystalReportViewer1.RefreshReport()
        frmreport.Show()
    End Sub

End Class
