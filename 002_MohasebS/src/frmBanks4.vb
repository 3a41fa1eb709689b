' Reads the LETTEROFCREDITS table into a bound dataset when the form loads, and passes four combo
' boxes, each with a table and column, to FILLCOMBOBOX. Five radio buttons pick a search mode;
' each one enables at most one combo box. The print button checks the radio buttons in order and
' acts on the first one that is checked. That choice sets which report instance, selection formula
' and period caption are used. It then opens a new frmPrint preview, or shows a message when the
' needed input is empty.
Imports System.Data.SqlClient
Public Class frmBanks4
    Dim con As New SqlConnection(constring)
    ''' <summary>
    ''' BS is pointed at the LETTEROFCREDITS table of ds in the load handler, so it reflects
    ''' whatever rows that Fill brought in.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' The report objects are replaced with new instances on each click, so an open preview keeps
    ''' its own report; each branch sets the whole RecordSelectionFormula.
    ''' </summary>
    Dim rpt1 As New rptBanks17
    Dim rpt2 As New rptBanks19
    Dim rpt3 As New rptBanks18


    Private Sub frmBanks4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo LoadError
        Dim STRSQL As String

        SqlConnection1.ConnectionString = constring
        ' Constraints are off during Fill so rows are not checked one by one; turning them back on
        ' validates the whole table, and any ConstraintException is reported by the error
        ' handler.
        ds.EnforceConstraints = False
        SqlConnection1.Open()


        STRSQL = "SELECT * FROM LETTEROFCREDITS ORDER BY LOC1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(STRSQL, SqlConnection1)
        ' Clearing first makes ds hold only the rows this query returns, instead of adding them to
        ' rows already in the table.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "LETTEROFCREDITS")
        BS.DataSource = ds
        BS.DataMember = ("LETTEROFCREDITS")
        ds.EnforceConstraints = True
        ' The adapter is a fresh instance built for this one query, so it is released right after
        ' Fill; the connection is then closed explicitly.
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()


        ComboBox1.Focus()
        ' Each call receives a table name, a column name and the target combo box, and the print
        ' handler later reads these boxes' Text.
        FILLCOMBOBOX("LETTEROFCREDITS", "LOC2", ComboBox1)
        FILLCOMBOBOX("LETTEROFCREDITS", "LOC6", ComboBox2)
        FILLCOMBOBOX("LETTEROFCREDITS", "LOC5", ComboBox3)
        FILLCOMBOBOX("LETTEROFCREDITSITEMS", "LITM3", ComboBox4)
        Exit Sub

LoadError:
        ' This runs for a failure at any step, including before Open, so Close may be called on a
        ' connection that is not open.
        SqlConnection1.Close()
        MessageBox.Show(Err.Description, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

    End Sub

    ''' <summary>
    ''' Each mode enables only the combo box its search reads, so only the relevant value can be
    ''' edited.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next


        ComboBox1.Enabled = True
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next


        ComboBox1.Enabled = False
        ComboBox2.Enabled = True
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False


    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        On Error Resume Next


        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = True
        ComboBox4.Enabled = False


    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        On Error Resume Next

        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = True

    End Sub

    ''' <summary>
    ''' The fifth mode filters by date range alone, so every combo box is disabled.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        On Error Resume Next

        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False


    End Sub

    Private Sub SEARCHPRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHPRINTBUTTON.Click
        Dim MYFRM As New frmPrint
        Dim T1 As CrystalDecisions.CrystalReports.Engine.TextObject
        rpt1 = New rptBanks17
        rpt2 = New rptBanks19
        rpt3 = New rptBanks18
        ' These strings are built from the pickers' Value whether or not the pickers are checked,
        ' so an unchecked picker still supplies a date to the formula.
        Dim datepar1 As String = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        Dim datepar2 As String = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")

        ' From here on, any error is shown in a message and the preview is not opened.
        On Error GoTo PrintError

        If RadioButton1.Checked = True Then
            ' Len returns an Integer, and Nothing compares as 0, so this test is true only when
            ' the box text is empty.
            If Len(ComboBox1.Text) = Nothing Then
                MessageBox.Show("من فضلك حدد رقم الأعتماد  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
            Else
                GETSERVERNAMEANDDATABASENAME(rpt1, "RALLANIA", "", "")
                ' The text is appended without quotes, so the formula compares LOC2 with whatever
                ' the box holds as a literal.
                rpt1.RecordSelectionFormula = "{LETTEROFCREDITS.LOC2} = " & ComboBox1.Text
                MYFRM.CrystalReportViewer1.ReportSource = rpt1
                MYFRM.CrystalReportViewer1.Zoom(65)
                MYFRM.CrystalReportViewer1.RefreshReport()
                MYFRM.Show()
            End If
        Else



            If RadioButton2.Checked = True Then

                If Len(ComboBox2.Text) = Nothing Then
                    MessageBox.Show("من فضلك حدد اسم البنك  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                    ComboBox2.Focus()
                Else
                    ' Because of And, the message appears only when both pickers are unchecked;
                    ' with one of them checked the search goes ahead and uses both Value
                    ' properties.
                    If Not DateTimePicker1.Checked And Not DateTimePicker2.Checked Then
                        MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                    Else

                        GETSERVERNAMEANDDATABASENAME(rpt2, "RALLANIA", "", "")
                        ' Single quotes in the chosen name are doubled to keep the string literal
                        ' intact, so "A'B" becomes 'A''B'. The date range and the name test are
                        ' joined with AND.
                        rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOC3} in DateTime (" & datepar1 & ") to DateTime (" & datepar2 & ")AND {LETTEROFCREDITS.LOC6} like '" & Replace(ComboBox2.Text, "'", "''") & "'"
                        ' Section1 of rptBanks19 must contain a text object named Text9, or the
                        ' lookup fails and an error message is shown.
                        T1 = rpt2.Section1.ReportObjects("Text9")
                        ' The caption shows the period in day-month-year order, taken from the
                        ' same picker values that the formula uses.
                        T1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                        MYFRM.CrystalReportViewer1.ReportSource = rpt2
                        MYFRM.CrystalReportViewer1.Zoom(65)
                        MYFRM.CrystalReportViewer1.RefreshReport()
                        MYFRM.Show()
                    End If


                End If


            Else
                If RadioButton3.Checked = True Then

                    If Len(ComboBox3.Text) = Nothing Then
                        MessageBox.Show("من فضلك  حدد المورد  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                        ComboBox3.Focus()
                    Else
                        If Not DateTimePicker1.Checked And Not DateTimePicker2.Checked Then
                            MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                        Else

                            GETSERVERNAMEANDDATABASENAME(rpt2, "RALLANIA", "", "")
                            ' This is the same report and date logic as the bank search, but it
                            ' matches LOC5 against the third combo box instead of LOC6.
                            rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOC3} in DateTime (" & datepar1 & ") to DateTime (" & datepar2 & ")AND {LETTEROFCREDITS.LOC5} like '" & Replace(ComboBox3.Text, "'", "''") & "'"
                            T1 = rpt2.Section1.ReportObjects("Text9")
                            T1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                            MYFRM.CrystalReportViewer1.ReportSource = rpt2
                            MYFRM.CrystalReportViewer1.Zoom(65)
                            MYFRM.CrystalReportViewer1.RefreshReport()
                            MYFRM.Show()
                        End If

                    End If

                Else

                    ' Unlike the other filtered modes, this branch does not check the pickers, so
                    ' the date range always comes from their current values.
                    If RadioButton4.Checked = True Then

                        If Len(ComboBox4.Text) = Nothing Then
                            MessageBox.Show("من فضلك حدد اسم الصنف  ", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                            ComboBox4.Focus()
                        Else
                            GETSERVERNAMEANDDATABASENAME(rpt3, "RALLANIA", "", "")
                            ' The formula filters on a field of LETTEROFCREDITSITEMS, so
                            ' rptBanks18 must include that table next to LETTEROFCREDITS.
                            rpt3.RecordSelectionFormula = "{LETTEROFCREDITS.LOC3} in DateTime (" & datepar1 & ") to DateTime (" & datepar2 & ")AND {LETTEROFCREDITSITEMS.LITM3} Like'" & Replace(ComboBox4.Text, "'", "''") & "'"
                            MYFRM.CrystalReportViewer1.ReportSource = rpt3
                            ' In rptBanks18 the caption object is looked up as Text8, not Text9,
                            ' and it is set after the viewer already has the report as its source.
                            T1 = rpt3.Section1.ReportObjects("Text8")
                            T1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                            MYFRM.CrystalReportViewer1.Zoom(65)
                            MYFRM.CrystalReportViewer1.RefreshReport()
                            MYFRM.Show()
                        End If

                    Else

                        ' If none of the five buttons is checked, no branch runs, and the new
                        ' frmPrint is never shown or disposed here.
                        If RadioButton5.Checked = True Then

                            If Not DateTimePicker1.Checked And Not DateTimePicker2.Checked Then
                                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                            Else

                                GETSERVERNAMEANDDATABASENAME(rpt2, "RALLANIA", "", "")
                                ' Only the date range is applied, so the report lists every record
                                ' whose LOC3 falls between the two picker dates.
                                rpt2.RecordSelectionFormula = "{LETTEROFCREDITS.LOC3} in DateTime (" & datepar1 & ") to DateTime (" & datepar2 & ")"
                                T1 = rpt2.Section1.ReportObjects("Text9")
                                T1.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                                MYFRM.CrystalReportViewer1.ReportSource = rpt2
                                MYFRM.CrystalReportViewer1.Zoom(65)
                                MYFRM.CrystalReportViewer1.RefreshReport()
                                MYFRM.Show()
                            End If


                        End If
                    End If
                End If
            End If
        End If

        Exit Sub

' The preview form is disposed so a form that was created but never shown is not left behind when
' building the report fails.
PrintError:
        MYFRM.Dispose()
        MessageBox.Show(Err.Description, "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

    End Sub
End Class
