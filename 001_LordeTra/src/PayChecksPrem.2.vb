Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Font
Partial Public Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    Private f As Integer

    Private Sub FillListViewAll()
        Try
            ' With no employees the method returns at once, and the labels and lists keep whatever
            ' they last showed.
            If Me.EmployeesBindingSource.Count = 0 Then Exit Sub
            ' For a full year only the year text is shown; otherwise the duration text comes
            ' before the year.
            Me.GrpCoTotals.Text = "Company Totals for " & IIf(Me.btnDuration.Text = "Year", Me.btnYear.Text, Me.btnDuration.Text & " " & Me.btnYear.Text)

            ListViewAll.Items.Clear()
            ListViewAll.Groups.Clear()
            ListViewSummary.Items.Clear()
            Me.lstViewMonths.Items.Clear()

            ' curQtrTotals lives outside this method and is only ever added to below, so it must
            ' be zeroed on every refill or totals would pile up.
            curQtrTotals.Gross = 0
            curQtrTotals.GrossFed = 0
            curQtrTotals.GrossSSMed = 0
            curQtrTotals.Fed = 0
            curQtrTotals.Medicare = 0
            curQtrTotals.StateTax = 0
            curQtrTotals.SS = 0
            curQtrTotals.Tips = 0
            curQtrTotals.YearGross = 0
            curQtrTotals.AEIC = 0
            curQtrTotals.NoEmployees = 0
            Dim InExcessOfSutaCap As Double

            Dim tblEmployees As DataTable = Me.LordeTraDataSet.Tables("Employees")
            Dim tblWages As DataTable = Me.LordeTraDataSet.Tables("Wages")


            ' The relation is added only once per DataSet. Adding "EmpWagesRel" again on a later
            ' refill would throw a duplicate-name error.
            If LordeTraDataSet.Relations.Count = 0 Then
                Dim relChecks As DataRelation = LordeTraDataSet.Relations.Add("EmpWagesRel", _
                                                                             tblEmployees.Columns("RecID"), _
                                                                             tblWages.Columns("EmpID"))
            End If

            ' Employees are walked in FormattedName order, so groups and summary rows follow that
            ' order.
            Dim dvEmployees As DataView = New DataView(tblEmployees, "", "FormattedName", DataViewRowState.CurrentRows)

            Dim font As New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Pixel)

            ' All optional deduction columns are hidden first, so columns shown for an earlier
            ' employee do not stay visible. Visibility follows only the current employee in the
            ' binding source.
            WagesDataGridView.Columns("DD1").Visible = False
            WagesDataGridView.Columns("DD2").Visible = False
            WagesDataGridView.Columns("DD3").Visible = False
            WagesDataGridView.Columns("DD4").Visible = False
            WagesDataGridView.Columns("PD1").Visible = False
            WagesDataGridView.Columns("PD2").Visible = False
            WagesDataGridView.Columns("PD3").Visible = False
            WagesDataGridView.Columns("PD4").Visible = False

            If CBool(EmployeesBindingSource.Current("D1visible")) Then
                WagesDataGridView.Columns("DD1").HeaderText = My.Settings.DD1Title
                WagesDataGridView.Columns("DD1").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("D2visible")) Then
                WagesDataGridView.Columns("DD2").HeaderText = My.Settings.DD2Title
                WagesDataGridView.Columns("DD2").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("D3visible")) Then
                WagesDataGridView.Columns("DD3").HeaderText = My.Settings.DD3Title
                WagesDataGridView.Columns("DD3").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("D4visible")) Then
                WagesDataGridView.Columns("DD4").HeaderText = My.Settings.DD4Title
                WagesDataGridView.Columns("DD4").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("P1visible")) Then
                WagesDataGridView.Columns("PD1").HeaderText = My.Settings.PD1Title
                WagesDataGridView.Columns("PD1").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("P2visible")) Then
                WagesDataGridView.Columns("PD2").HeaderText = My.Settings.PD2Title
                WagesDataGridView.Columns("PD2").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("P3visible")) Then
                WagesDataGridView.Columns("PD3").HeaderText = My.Settings.PD3Title
                WagesDataGridView.Columns("PD3").Visible = True
            End If
            If CBool(EmployeesBindingSource.Current("P4visible")) Then
                WagesDataGridView.Columns("PD4").HeaderText = My.Settings.PD4Title
                WagesDataGridView.Columns("PD4").Visible = True
            End If

            For Each drvEmployee As DataRowView In dvEmployees
                Dim lvviewGroup As ListViewGroup = New ListViewGroup

                With lvviewGroup
                    .Header = CStr(drvEmployee.Item("FormattedName"))
                End With

                ListViewAll.Groups.Add(lvviewGroup)

                Dim dvChecks As DataView = drvEmployee.CreateChildView("EmpWagesRel")

                dvChecks.RowFilter = "CurYear=" & QtrToShow.curYear
                Dim curEmpTotals As QtrTotals = New QtrTotals
                For Each drvCheck As DataRowView In dvChecks
                    ' YearGross must be summed while the filter is the whole year. The filter is
                    ' replaced on the next step, so this loop has to run first.
                    curEmpTotals.YearGross += drvCheck.Item("Gross")
                Next
                ' The range is half-open (>= StartDate, < EndDate), so EndDate must be the day
                ' after the last day shown. A check falls in the period its PayPeriodEnding falls
                ' in, not by CheckDate.
                dvChecks.RowFilter = "CurYear=" & QtrToShow.curYear & " And PayPeriodEnding >= #" & QtrToShow.StartDate & "# And PayPeriodEnding < #" & QtrToShow.EndDate & "#" 'rowFilter

                dvChecks.Sort = "PayPeriodEnding"


                For Each drvCheck As DataRowView In dvChecks

                    Dim lvwItem As ListViewItem = New ListViewItem
                    ' The group just added for this employee is always the last one, because
                    ' Groups was cleared above and gets one group per employee.
                    lvwItem.Group = ListViewAll.Groups(ListViewAll.Groups.Count - 1)

                    lvwItem.Text = CStr(drvCheck.Item("CheckNo"))
                    lvwItem.SubItems.Add(Format(drvCheck.Item("PayPeriodEnding"), "MM/dd/yy"), Color.DarkBlue,
                        Color.LightPink, font)
                    lvwItem.SubItems.Add(Format(drvCheck.Item("CheckDate"), "MM/dd/yy"), Color.DarkBlue,
                        Color.LightPink, font)

                    lvwItem.SubItems.Add(FormatCurrency(drvCheck.Item("Gross"), , , , ), Color.DarkBlue,
                         Color.LightPink, font)
                    lvwItem.SubItems.Add(FormatCurrency(drvCheck.Item("Tips"), , , , ), Color.DarkBlue,
                                         Color.LightPink, font)
                    lvwItem.SubItems.Add(FormatCurrency(drvCheck.Item("Net"), , , , ), Color.DarkBlue,
                                         Color.LightPink, font)

                    ListViewAll.Items.Add(lvwItem)


                    curEmpTotals.Gross += drvCheck.Item("Gross")
                    curEmpTotals.GrossFed += drvCheck.Item("FedTaxable")
                    curEmpTotals.GrossSSMed += drvCheck.Item("SSMedTaxable")

                    curEmpTotals.Tips += drvCheck.Item("Tips")
                    curEmpTotals.Fed += drvCheck.Item("Fed")
                    curEmpTotals.Medicare += drvCheck.Item("Medicare")
                    curEmpTotals.StateTax += drvCheck.Item("StateTax")
                    curEmpTotals.SS += drvCheck.Item("SS")
                    ' AEIC may be DBNull and then counts as zero.
                    curEmpTotals.AEIC += IIf(drvCheck.Item("AEIC") Is DBNull.Value, 0, drvCheck.Item("AEIC"))

                    CalculateMonthlyTotals(drvCheck)

                Next

                ' Employees with no gross and no tips in the period are left out of the count, the
                ' summary and the company totals. Their empty group still stays in ListViewAll.
                If curEmpTotals.Gross > 0 Or curEmpTotals.Tips > 0 Then
                    curQtrTotals.NoEmployees += 1
                    ' An employee counts toward the SUTA excess only once the whole-year gross is
                    ' above the cap. YearGross sums Gross alone, while the branches below also
                    ' subtract Tips.
                    If curEmpTotals.YearGross > My.Settings.Item("SutaCap") Then

                        ' Wages outside the period are YearGross minus this period's gross and
                        ' tips. If those alone pass the cap, all of this period's wages are
                        ' excess. Example: cap 7000, YearGross 12000, period 4000; outside 8000 >
                        ' 7000, so 4000 is added.
                        If curEmpTotals.YearGross - (curEmpTotals.Gross + curEmpTotals.Tips) > My.Settings.Item("SutaCAp") Then ' this means all wages were in excess of SUTA cap
                            InExcessOfSutaCap += curEmpTotals.Gross + curEmpTotals.Tips
                        Else
                            InExcessOfSutaCap += (curEmpTotals.YearGross - My.Settings.Item("SutaCap")) - (curEmpTotals.YearGross - (curEmpTotals.Gross + curEmpTotals.Tips))
                        End If
                    End If

                    curQtrTotals.Gross += curEmpTotals.Gross
                    curQtrTotals.GrossFed += curEmpTotals.GrossFed
                    curQtrTotals.GrossSSMed += curEmpTotals.GrossSSMed

                    curQtrTotals.Tips += curEmpTotals.Tips
                    curQtrTotals.Fed += curEmpTotals.Fed
                    curQtrTotals.Medicare += curEmpTotals.Medicare
                    curQtrTotals.StateTax += curEmpTotals.StateTax
                    curQtrTotals.SS += curEmpTotals.SS

                    curQtrTotals.AEIC += curEmpTotals.AEIC

                    Dim lvwSummaryItem As ListViewItem = New ListViewItem
                    lvwSummaryItem.Text = CStr(drvEmployee.Item("SSN"))
                    lvwSummaryItem.SubItems.Add(drvEmployee.Item("LastName"))
                    ' A blank middle initial is shown as a single space.
                    lvwSummaryItem.SubItems.Add(IIf(drvEmployee.Item("MI") = "", " ", drvEmployee.Item("MI")))
                    lvwSummaryItem.SubItems.Add(drvEmployee.Item("FirstName"))
                    lvwSummaryItem.SubItems.Add(FormatCurrency(curEmpTotals.Gross, , , , ))

                    ListViewSummary.Items.Add(lvwSummaryItem)
                End If

            Next

            Me.lblGrossWages.Text = FormatCurrency(curQtrTotals.Gross, , , , )
            Me.lblInExcessOfSutaCap.Text = FormatCurrency(InExcessOfSutaCap, , , , )
            ' Taxable wages are gross minus the SUTA excess, read back from the two labels.
            ' Example: 10000 gross and 3000 excess give 7000.
            Me.lblTaxableWages.Text = FormatCurrency(CDbl(lblGrossWages.Text) - CDbl(lblInExcessOfSutaCap.Text), , , , )

            'Calculate percentages for planner
            curQtrTotals.SSPerc = My.Settings.Item("SS") / 100
            curQtrTotals.EmployeeSSPerc = My.Settings.Item("EmployeeSS") / 100
            ' The Medicare setting is doubled. A setting of 1.45 gives 0.029, while SS 6.2 gives
            ' 0.062.
            curQtrTotals.MedPerc = (My.Settings.Item("Medicare") * 2) / 100

            tblEmployees.Dispose()
            tblWages.Dispose()
            dvEmployees.Dispose()
        Catch ex As Exception
            ReportError("PayChecksPrem FillListViewAll  line: " & Erl() & " ", ex)
        End Try
    End Sub

End Class
