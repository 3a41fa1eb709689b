' Keeps salary records in a data-bound form. EgyDataset1 is loaded through OleDbDataAdapter1 and
' shown one SALARIES row at a time through the binding manager bmp. Rows are written back only
' when the update handler runs, and both the delete and reviewer actions call that handler to save
' at once. Any edit to an input amount reruns calculation, which fills the derived amounts and the
' net salary. RecordCount keeps the position label and navigation buttons in step with bmp, so
' every action that moves or changes rows calls it afterward.
Option Explicit On 
Public Class frmEmployees4
    Dim WithEvents bmp As BindingManagerBase

    Dim EgyDataset1 As New DataSet
    Dim ds As New EgyDataset1
    ''' <summary>
    ''' Fills ds with constraints off, then clears EgyDataset1 and merges ds into it. This keeps the
    ''' dataset object that bmp is bound to and refreshes it in place. With On Error Resume Next, a
    ''' failed open or fill still runs the later steps, so EgyDataset1 can be left cleared or partly
    ''' filled.
    ''' </summary>
    Public Sub LoadDataSet()
        On Error Resume Next
        ds.EnforceConstraints = False
        OleDbConnection1.ConnectionString = constring
        OleDbConnection1.Open()
        OleDbDataAdapter1.Fill(ds)
        EgyDataset1.Clear()
        EgyDataset1.Merge(ds)
        ds.EnforceConstraints = True
        OleDbConnection1.Close()
    End Sub

    Private Sub frmEmployees4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        bmp = Me.BindingContext.Item(EgyDataset1, "SALARIES")
        LoadDataSet()
        RecordCount()
        SHOWBUTTON()
        FILLCOMBO1()

    End Sub
    Private Sub calculation()
        On Error Resume Next

        ' Overtime pays basic salary divided by 210 per hour: basic 2100 with 10 extra hours gives
        ' 2100*10/210 = 100.00. The two percentage amounts work the same way, so basic 2100 at 10%
        ' gives 210.00.
        Me.editEXTRAAMOUNT.Text = Format(Val(Me.editBASICSALARY.Text) * Val(Me.editEXTRAHOURS.Text) / 210, "Fixed")
        Me.editBONUSAMOUNT.Text = Format(Val(Me.editBASICSALARY.Text) * Val(Me.editBONUSPECENT.Text) / 100, "Fixed")
        Me.editINDUCEMENTAMOUNT.Text = Format(Val(Me.editBASICSALARY.Text) * Val(Me.editINDUCEMENTPERCENT.Text) / 100, "Fixed")

        Me.editCHANGEDSALARY.Text = Format(Val(Me.editEXTRAAMOUNT.Text) + Val(Me.editBONUSAMOUNT.Text) + Val(Me.editINDUCEMENTAMOUNT.Text) + Val(Me.editRECOMPENSE.Text) + Val(Me.editWORKBENEFIT.Text) + Val(Me.editTRANSPORTBENEFIT.Text) + Val(Me.editHOUSEBENEFIT.Text) + Val(Me.editOTHERBENEFIT.Text), "Fixed")
        ' Insurance is 14% of basic plus 11% of the changed salary: basic 1000 and changed 200
        ' give 140 + 22 = 162.00. It reads editCHANGEDSALARY, so the line above must run first.
        Me.editINSURANCEAMOUNT.Text = Format(Val(Me.editBASICSALARY.Text) * 14 / 100 + Val(Me.editCHANGEDSALARY.Text) * 11 / 100, "Fixed")

        ' Net is basic plus changed salary minus insurance and each deduction box. Blank or
        ' non-numeric boxes count as 0 through Val.
        Me.editNETSALARY.Text = Format(Val(Me.editBASICSALARY.Text) + Me.editCHANGEDSALARY.Text - Val(Me.editINSURANCEAMOUNT.Text) - Val(Me.editWORKTAX.Text) - Val(Me.editADVANCEDPAYMENT.Text) - Val(Me.editDELAYAMOUNT.Text) - Val(Me.editABSENCEAMOUNT.Text) - Val(Me.editPUNISHMENTAMOUNT.Text) - Val(Me.editOTHERDISCOUNT.Text), "Fixed")
        RecordCount()
    End Sub
    ''' <summary>
    ''' One handler serves all the input boxes listed, so each change recomputes every derived
    ''' amount. The derived boxes are not in the list, so writing them does not retrigger it.
    ''' </summary>
    Private Sub editEXTRAHOURS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editEXTRAHOURS.TextChanged, editHOUSEBENEFIT.TextChanged, editABSENCEAMOUNT.TextChanged, editADVANCEDPAYMENT.TextChanged, editBASICSALARY.TextChanged, editBONUSPECENT.TextChanged, editDELAYAMOUNT.TextChanged, editINDUCEMENTPERCENT.TextChanged, editOTHERBENEFIT.TextChanged, editOTHERDISCOUNT.TextChanged, editPUNISHMENTAMOUNT.TextChanged, editRECOMPENSE.TextChanged, editTRANSPORTBENEFIT.TextChanged, editWORKBENEFIT.TextChanged, editWORKTAX.TextChanged
        On Error Resume Next
        calculation()

    End Sub
    Private Sub RecordCount()
        On Error Resume Next
        Dim bControl As Boolean
        Dim fControl As Boolean
        Dim tControl As Integer
        Dim nControl As Integer
        bControl = False
        fControl = False

        ' Example: 5 rows at position 0 show 1 and 5 in the label, disable first and previous, and
        ' enable next and last. With no rows, Position is -1, the label shows 0 and 0, and all
        ' four buttons stay disabled.
        tControl = bmp.Count
        nControl = bmp.Position + 1
        Me.lblNavLocation.Text = nControl.ToString & " من " & tControl.ToString

        If bmp.Position > 0 Then
            bControl = True
        End If

        If bmp.Position < (tControl - 1) Then
            fControl = True
        End If

        Me.btnNavFirst.Enabled = bControl
        Me.btnNavPrev.Enabled = bControl
        Me.btnNavNext.Enabled = fControl
        Me.btnLast.Enabled = fControl
    End Sub

    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmp.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Button availability comes from flags held outside this class.
        Me.btnAdd.Enabled = BUTTONADD
        Me.btnDelete.Enabled = BUTTONDELETE
        Me.btnUpdate.Enabled = BUTTONEDIT
        Me.REVIEWERBUTTON.Enabled = BUTTONREVIEWER


    End Sub
    Private Sub FILLCOMBO1()
        On Error Resume Next
        Dim dataset1 As New DataSet
        Dim adapter1 As OleDb.OleDbDataAdapter
        Dim SQL1 As String
        SQL1 = "SELECT DISTINCT OFFICERNAME FROM EMPLOYEES"
        Dim i As Integer
        ' OleDbConnection1 has been closed by LoadDataSet; Fill opens a closed connection itself
        ' and closes it again.
        adapter1 = New OleDb.OleDbDataAdapter(SQL1, OleDbConnection1)
        adapter1.Fill(dataset1)
        For i = 0 To dataset1.Tables(0).Rows.Count - 1
            COMBOBOX1.Items.Add(dataset1.Tables(0).Rows(i).Item(0))
        Next
        adapter1.Dispose()

    End Sub
    Private Sub btnAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim i As Double
        ' The highest code is read before AddNew, so the new code is the highest existing code
        ' plus one; a highest code of 5 gives code 6.
        On Error Resume Next
        For Each RowView As DataRowView In CType(bmp, CurrencyManager).List
            i = Math.Max(i, Val(RowView("CODE").ToString()))
        Next
        bmp.EndCurrentEdit()
        bmp.AddNew()
        ' An empty list, or codes that Val reads as 0, leaves i at 0, and the new row gets code 1.
        If i = 0 Then
            Me.editCODE.Text = 1
        Else
            Me.editCODE.Text = Val(i) + 1
        End If
        Me.editCODE.Focus()

    End Sub
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        On Error Resume Next
        ' The user name is set before EndCurrentEdit so that it is part of the edit committed
        ' below.
        TextBox6.Text = USERNAME
        If OleDbConnection1.State = ConnectionState.Open Then
            OleDbConnection1.Close()
        End If
        OleDbConnection1.Open()

        Dim myTable As New EgyDataset1

        bmp.EndCurrentEdit()
        ' GetChanges returns Nothing when there is nothing to save, and then no update is sent.
        myTable = Me.EgyDataset1.GetChanges

        If Not myTable Is Nothing Then
            OleDbDataAdapter1.Update(myTable)
        End If
        ' On failure the dataset is neither merged nor accepted, so the pending changes remain and
        ' can be saved again.
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description)
            OleDbConnection1.Close()
            Exit Sub
        End If
        ' Merging the saved copy back and accepting changes marks the rows unchanged, so the next
        ' save sends only new edits.
        Me.EgyDataset1.Merge(myTable)
        Me.EgyDataset1.AcceptChanges()
        OleDbConnection1.Close()


        RecordCount()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        bmp.CancelCurrentEdit()
        RecordCount()

    End Sub
    Private Sub btnCancelAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        On Error Resume Next
        ' RejectChanges discards unsaved changes across the whole dataset, not just the current
        ' row.
        Me.EgyDataset1.RejectChanges()
        RecordCount()
    End Sub

    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next
        If bmp.Count > 0 Then
            Dim MYRES As Integer
            ' No is the default button, so pressing Enter keeps the row.
            MYRES = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If MYRES = DialogResult.Yes Then
                bmp.RemoveAt(bmp.Position)
                RecordCount()
                ' The update handler saves the removal to the database right away.
                btnUpdate_Click_1(sender, e)
            Else : Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnNavFirst_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        On Error Resume Next
        bmp.Position = 0
        RecordCount()
    End Sub

    Private Sub btnNavPrev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        On Error Resume Next
        ' RecordCount is also called here, besides from PositionChanged, so the label refreshes
        ' even when the position does not move.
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

    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        Me.TextBox8.Text = USERNAME
        ' The reviewer name and today's date are filled in, then saved at once through the update
        ' handler.
        Me.TextBox9.Text = Format(Now.Date, "dd-MM-yyyy")
        btnUpdate_Click_1(sender, e)
    End Sub

End Class
