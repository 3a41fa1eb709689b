Imports System.Data.SqlClient

''' <summary>
''' Overtime: the EXTRAWORK table, in the way of the employees' screen (frmEmployees1). FIELDS(i)
''' shows column EXW(i + 1): EXW2 the employee (from EMPLOYEES), EXW3 the month, EXW4 and EXW5 the
''' times in and out, EXW6 the basic hours and EXW7 the overtime hours, EXW8 the user who saved it
''' and EXW9, EXW10 its reviewer and review date. The print lists a month's overtime (rptEmployees14).
''' </summary>
Public Class frmEmployees3
    Dim rpt As New rptEmployees14

    Public Sub New()
        MyBase.New("EXTRAWORK", "EXW", "EXW2", True)
        InitializeComponent()
    End Sub

    Protected Overrides Sub LOADCOMBOS()
        On Error Resume Next
        FILLCOMBOBOXITEMS("EMPLOYEES", "EMP2", FIELDS(1))
        FILLCOMBOBOXITEMS("EXTRAWORK", "EXW2", ComboBox1)
    End Sub

    ''' <summary>
    ''' The hours between time in and time out less the basic hours: 08:00 AM to 04:30 PM with 8
    ''' basic hours gives 0.50.
    ''' </summary>
    Protected Overrides Sub CALCULATOR()
        On Error Resume Next
        FIELDS(6).Text = Format(DateDiff(DateInterval.Minute, CType(FIELDS(3), DateTimePicker).Value, CType(FIELDS(4), DateTimePicker).Value) / 60 - Val(FIELDS(5).Text), "Fixed")
    End Sub

    ''' <summary>
    ''' A new record's day runs from 08:00 AM to 04:00 PM.
    ''' </summary>
    Protected Overrides Sub NEWRECORD()
        On Error Resume Next
        CType(FIELDS(3), DateTimePicker).Value = Today.AddHours(8)
        CType(FIELDS(4), DateTimePicker).Value = Today.AddHours(16)
    End Sub

    ''' <summary>
    ''' The times go as date and time, the hours as numbers.
    ''' </summary>
    Protected Overrides Sub ADDPARAMETER(ByVal CMD As SqlCommand, ByVal i As Integer)
        On Error Resume Next
        If TypeOf FIELDS(i) Is DateTimePicker Then
            CMD.Parameters.Add("@EXW" & (i + 1), SqlDbType.DateTime).Value = CType(FIELDS(i), DateTimePicker).Value
        Else
            MyBase.ADDPARAMETER(CMD, i)
        End If
    End Sub

    Protected Overrides Function ISNUMBER(ByVal i As Integer) As Boolean
        ISNUMBER = (i = 5 Or i = 6)
    End Function

    ''' <summary>
    ''' Prints the month's overtime, of the one employee when one is chosen.
    ''' </summary>
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        rpt = New rptEmployees14
        On Error Resume Next
        If Len(COMBOMONTHSEARCH.Text) = 0 Then
            MessageBox.Show("من فضلك ادخل اسم الشهر", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            COMBOMONTHSEARCH.Focus()
            Exit Sub
        End If
        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        rpt.RecordSelectionFormula = "{EXTRAWORK.EXW3} like '" & Replace(COMBOMONTHSEARCH.Text, "'", "''") & "'"
        If Len(ComboBox1.Text) > 0 Then rpt.RecordSelectionFormula &= " AND {EXTRAWORK.EXW2} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub
End Class
