' Shows, edits and prints paychecks: one employee's checks with their sums for a chosen year or
' quarter, and every employee's checks grouped by name with company totals. SetQtrToShow turns the
' year and duration buttons into QtrToShow, whose dates feed PeriodFilter and the filters of
' FillListViewAll. ShowEmployee refilters the wages binding, sums the period and then calls
' FillListViewAll and ShowCompanyTotals, which share curQtrTotals with the printed report. A check
' is edited from btnNew through the calculate buttons to btnSave or btnCancel, with EnableEditing
' locking the rest of the screen meanwhile. The Loaded flag keeps binding events from showing
' anything until Load has filled the tables and set the period.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Font
Partial Public Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    Private f As Integer

    ''' <summary>
    ''' Rebuilds the All Employees list, one group per employee in name order, and the summary list.
    ''' Along the way it refills curQtrTotals and works out the wages above the SUTA cap. It reads
    ''' the current employee's deduction flags, so it needs a current row; the Count test below
    ''' guarantees one.
    ''' </summary>
    Private Sub FillListViewAll()
        Try
            ' With no employees it returns before clearing anything, so the lists keep what they
            ' showed before.
            If Me.EmployeesBindingSource.Count = 0 Then Exit Sub
            ' The "Year" duration shows the year alone; a quarter shows the quarter name followed
            ' by the year.
            Me.GrpCoTotals.Text = "Company Totals for " & IIf(Me.btnDuration.Text = "Year", Me.btnYear.Text, Me.btnDuration.Text & " " & Me.btnYear.Text)

            ListViewAll.Items.Clear()
            ListViewAll.Groups.Clear()
            ListViewSummary.Items.Clear()
            Me.lstViewMonths.Items.Clear()

            ' The company totals start again from zero on every rebuild. Only employees who have
            ' gross or tips in the period are added to them below.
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
            ' Sum of the period's wages above the SUTA cap, over all employees.
            Dim InExcessOfSutaCap As Double

            Dim tblEmployees As DataTable = Me.LordeTraDataSet.Tables("Employees")
            Dim tblWages As DataTable = Me.LordeTraDataSet.Tables("Wages")


            ' The relation is added only the first time; later calls reuse it. CreateChildView
            ' below finds it by this name.
            If LordeTraDataSet.Relations.Count = 0 Then
                LordeTraDataSet.Relations.Add("EmpWagesRel", _
                                                                             tblEmployees.Columns("RecID"), _
                                                                             tblWages.Columns("EmpID"))
            End If

            ' Sorted by FormattedName, the same order as the binding sort set in Load, so the
            ' groups come out alphabetically.
            Dim dvEmployees As DataView = New DataView(tblEmployees, "", "FormattedName", DataViewRowState.CurrentRows)

            Dim font As New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Pixel)

            ' Every deduction column is hidden first and then shown only where the current
            ' employee's flag is set, so columns turned on for the previous employee do not stay
            ' visible.
            WagesDataGridView.Columns("DD1").Visible = False
            WagesDataGridView.Columns("DD2").Visible = False
            WagesDataGridView.Columns("DD3").Visible = False
            WagesDataGridView.Columns("DD4").Visible = False
            WagesDataGridView.Columns("PD1").Visible = False
            WagesDataGridView.Columns("PD2").Visible = False
            WagesDataGridView.Columns("PD3").Visible = False
            WagesDataGridView.Columns("PD4").Visible = False

            If ColumnBool(EmployeesBindingSource.Current("D1visible")) Then
                WagesDataGridView.Columns("DD1").HeaderText = My.Settings.DD1Title
                WagesDataGridView.Columns("DD1").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("D2visible")) Then
                WagesDataGridView.Columns("DD2").HeaderText = My.Settings.DD2Title
                WagesDataGridView.Columns("DD2").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("D3visible")) Then
                WagesDataGridView.Columns("DD3").HeaderText = My.Settings.DD3Title
                WagesDataGridView.Columns("DD3").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("D4visible")) Then
                WagesDataGridView.Columns("DD4").HeaderText = My.Settings.DD4Title
                WagesDataGridView.Columns("DD4").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("P1visible")) Then
                WagesDataGridView.Columns("PD1").HeaderText = My.Settings.PD1Title
                WagesDataGridView.Columns("PD1").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("P2visible")) Then
                WagesDataGridView.Columns("PD2").HeaderText = My.Settings.PD2Title
                WagesDataGridView.Columns("PD2").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("P3visible")) Then
                WagesDataGridView.Columns("PD3").HeaderText = My.Settings.PD3Title
                WagesDataGridView.Columns("PD3").Visible = True
            End If
            If ColumnBool(EmployeesBindingSource.Current("P4visible")) Then
                WagesDataGridView.Columns("PD4").HeaderText = My.Settings.PD4Title
                WagesDataGridView.Columns("PD4").Visible = True
            End If

            For Each drvEmployee As DataRowView In dvEmployees
                Dim lvviewGroup As ListViewGroup = New ListViewGroup

                With lvviewGroup
                    .Header = CStr(drvEmployee.Item("FormattedName"))
                End With

                ListViewAll.Groups.Add(lvviewGroup)

                ' Only this employee's checks, reached through the relation on RecID and EmpID.
                Dim dvChecks As DataView = drvEmployee.CreateChildView("EmpWagesRel")

                ' The first pass covers the whole year whatever duration is shown, because the
                ' SUTA cap applies to the year's gross.
                dvChecks.RowFilter = "CurYear=" & QtrToShow.curYear
                Dim curEmpTotals As QtrTotals = New QtrTotals
                For Each drvCheck As DataRowView In dvChecks
                    curEmpTotals.YearGross += drvCheck.Item("Gross")
                Next
                ' The second pass narrows the view to the period, with the end date excluded. For
                ' the 2nd quarter that runs from April 1 up to, but not including, July 1.
                dvChecks.RowFilter = "CurYear=" & QtrToShow.curYear & " And PayPeriodEnding >= #" & QtrToShow.StartDate & "# And PayPeriodEnding < #" & QtrToShow.EndDate & "#" 'rowFilter

                dvChecks.Sort = "PayPeriodEnding"


                For Each drvCheck As DataRowView In dvChecks

                    Dim lvwItem As ListViewItem = New ListViewItem
                    ' The group added last is this employee's.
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
                    ' A missing AEIC counts as 0; the other amounts are added as they are.
                    curEmpTotals.AEIC += IIf(drvCheck.Item("AEIC") Is DBNull.Value, 0, drvCheck.Item("AEIC"))

                    ' Each check shown also goes into the monthly totals.
                    CalculateMonthlyTotals(drvCheck)

                Next

                ' An employee with neither gross nor tips in the period is left out of the count,
                ' the totals and the summary. Their group stays, empty, and the printed report
                ' skips the header of an empty group.
                If curEmpTotals.Gross > 0 Or curEmpTotals.Tips > 0 Then
                    curQtrTotals.NoEmployees += 1
                    If curEmpTotals.YearGross > My.Settings.Item("SutaCap") Then

                        ' Example with a cap of 7000: a year gross of 10000 and 2000 in this
                        ' period leaves 8000 earned outside it, already above the cap, so the
                        ' whole 2000 is excess. With 5000 in this period, only 5000 was earned
                        ' elsewhere, so the excess is 10000 - 7000 = 3000.
                        If curEmpTotals.YearGross - (curEmpTotals.Gross + curEmpTotals.Tips) > My.Settings.Item("SutaCap") Then ' this means all wages were in excess of SUTA cap
                            InExcessOfSutaCap += curEmpTotals.Gross + curEmpTotals.Tips
                        Else
                            InExcessOfSutaCap += curEmpTotals.YearGross - My.Settings.Item("SutaCap")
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
            ' Taxable wages are read back from the two labels: 12,000.00 gross less 3,000.00
            ' excess gives 9,000.00.
            Me.lblTaxableWages.Text = FormatCurrency(CDbl(lblGrossWages.Text) - CDbl(lblInExcessOfSutaCap.Text), , , , )

            'Calculate percentages for planner
            curQtrTotals.SSPerc = My.Settings.Item("SS") / 100
            curQtrTotals.EmployeeSSPerc = My.Settings.Item("EmployeeSS") / 100
            ' Only the Medicare setting is doubled. A setting of 1.5 gives 0.03, while an SS
            ' setting of 6 stays 0.06.
            curQtrTotals.MedPerc = (My.Settings.Item("Medicare") * 2) / 100

            tblEmployees.Dispose()
            tblWages.Dispose()
            dvEmployees.Dispose()
        Catch ex As Exception
            ReportError("PayChecksPrem FillListViewAll  line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A duration's index is its quarter number, with 0 for the whole year. SetQtrToShow and
    ''' btnDuration both depend on this order.
    ''' </summary>
    Private ReadOnly Durations() As String = {"Year", "1st Quarter", "2nd Quarter", "3rd Quarter", "4th Quarter"}

    ''' <summary>
    ''' The order matters here: the tables are filled, the period is set, and only then is Loaded
    ''' raised and the first employee shown.
    ''' </summary>
    Private Sub PayChecksPrem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Filling the tables moves the employee binding and raises CurrentChanged.
            ' ShowEmployee ignores those events until Loaded is set below.
            Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)
            Me.Forms941TableAdapter.Fill(Me.LordeTraDataSet.Forms941)
            EmployeesBindingSource.Sort = "FormattedName"
            ' Mono's chooser is filled after it took the position, so it shows no name until told.
            ComboBox1.SelectedIndex = EmployeesBindingSource.Position
            ' The pickers show the dates through Value; their Text only writes back (Mono's
            ' DateTimePicker cannot take a date with its time of day as Text).
            PayPeriodPicker.DataBindings("Text").ControlUpdateMode = ControlUpdateMode.Never
            CheckDatePicker.DataBindings("Text").ControlUpdateMode = ControlUpdateMode.Never
            ShowDeductionTitles()
            lblSutaCap.Text = Format(My.Settings.SutaCap, "#,##0")
            ' The screen opens on the whole of the current year.
            btnYear.Text = Year(Today)
            btnDuration.Text = "Year"
            SetQtrToShow()
            Loaded = True
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The chooser stays 16 pixels beside the screen's buttons, as designed: with Mono's wider
    ''' fonts the tool strip grows over the chooser's designed place.
    ''' </summary>
    Private Sub WagesToolStrip_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WagesToolStrip.SizeChanged
        ComboBox1.Left = WagesToolStrip.Right + 16
    End Sub

    ''' <summary>
    ''' The deduction titles are the defaults' (formOverrides), read again whenever the screen is
    ''' activated.
    ''' </summary>
    Private Sub ShowDeductionTitles() Handles Me.Activated
        lblDed1.Text = My.Settings.DD1Title
        lblDed2.Text = My.Settings.DD2Title
        lblDed3.Text = My.Settings.DD3Title
        lblDed4.Text = My.Settings.DD4Title
        lblPDed1.Text = My.Settings.PD1Title
        lblPDed2.Text = My.Settings.PD2Title
        lblPDed3.Text = My.Settings.PD3Title
        lblPDed4.Text = My.Settings.PD4Title
    End Sub

    ''' <summary>
    ''' The year shown and its span: the whole year, or the quarter chosen.
    ''' </summary>
    Private Sub SetQtrToShow()
        ' Text that is not in Durations gives -1 and is treated like "Year".
        Dim Qtr As Integer = Array.IndexOf(Durations, btnDuration.Text)
        QtrToShow.curYear = CInt(btnYear.Text)
        If Qtr < 1 Then
            QtrToShow.StartDate = DateSerial(QtrToShow.curYear, 1, 1)
            QtrToShow.EndDate = DateSerial(QtrToShow.curYear + 1, 1, 1)
        Else
            ' For quarter 3 the start month is 3 * 3 - 2 = 7, so the span runs from July 1 up to
            ' October 1, which is excluded.
            QtrToShow.StartDate = DateSerial(QtrToShow.curYear, Qtr * 3 - 2, 1)
            QtrToShow.EndDate = QtrToShow.StartDate.AddMonths(3)
        End If
        ' The 941 form is offered only when a single quarter is shown.
        btn941.Enabled = Qtr > 0
    End Sub

    ''' <summary>
    ''' The filter starts with " And " so it can be appended to the EmpID filter; ShowCompanyTotals
    ''' cuts that prefix off. Dates are written in invariant MM/dd/yyyy between # marks, so the
    ''' DataView reads them the same way in any locale.
    ''' </summary>
    Private Function PeriodFilter() As String
        Return " And CurYear=" & QtrToShow.curYear & _
            " And PayPeriodEnding >= #" & QtrToShow.StartDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#" & _
            " And PayPeriodEnding < #" & QtrToShow.EndDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
    End Function

    ''' <summary>
    ''' Runs whenever another employee is chosen, through the chooser or the binding's navigation.
    ''' </summary>
    Private Sub EmployeesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.CurrentChanged
        ShowEmployee()
    End Sub

    ''' <summary>
    ''' Shows the chosen employee's checks of the year and duration shown with the employee's
    ''' totals, then the monthly and company totals.
    ''' </summary>
    Private Sub ShowEmployee()
        Try
            If Not Loaded Then Exit Sub
            ' Emp is Nothing when there are no employees; the filter then asks for EmpID=0.
            Dim Emp As DataRowView = EmployeesBindingSource.Current
            ' Mono keeps the position when the list changes, and once it is past the end it can no
            ' longer be moved. So the list is left at its first row and the position is brought
            ' within the new list afterwards, to the last row at most, as .NET does.
            Dim Shown As Integer = WagesBindingSource.Position
            If WagesBindingSource.Count > 0 Then WagesBindingSource.MoveFirst()
            WagesBindingSource.Filter = "EmpID=" & If(Emp Is Nothing, 0, Emp("RecID")) & PeriodFilter()
            WagesBindingSource.Sort = "PayPeriodEnding"
            If WagesBindingSource.Count > 0 Then
                ' If check 7 was shown and the new list holds 3 checks, position 2 is shown; a
                ' previous position of -1 becomes 0.
                WagesBindingSource.Position = Math.Min(Math.Max(Shown, 0), WagesBindingSource.Count - 1)
            Else
                ' With no check, Mono's bindings leave the last check in the boxes; .NET empties them.
                For Each b As Binding In WagesBindingSource.CurrencyManager.Bindings
                    ' Only Text bindings that write to their control are emptied, so the pickers,
                    ' whose Text bindings are set to Never, are left alone.
                    If b.PropertyName = "Text" And b.ControlUpdateMode <> ControlUpdateMode.Never Then b.Control.Text = ""
                Next
            End If

            ' These form-level sums run over the checks now in the binding, that is, the chosen
            ' year or quarter.
            YTDHours = 0 : YTDOvertimeHours = 0 : YTDGross = 0 : YTDFed = 0 : YTDTips = 0 : YTDSS = 0
            YTDMedicare = 0 : YTDStateTax = 0 : YTDNet = 0 : YTDAEIC = 0
            ytdDD1 = 0 : ytdDD2 = 0 : ytdDD3 = 0 : ytdDD4 = 0 : ytdPD1 = 0 : ytdPD2 = 0 : ytdPD3 = 0 : ytdPD4 = 0
            ytdFedTaxable = 0 : ytdSSMedTaxable = 0 : ytdStateTaxable = 0
            For Each Check As DataRowView In WagesBindingSource
                YTDHours += Nz(Check("Hours"))
                YTDOvertimeHours += Nz(Check("OvertimeHours"))
                YTDGross += Nz(Check("Gross"))
                YTDFed += Nz(Check("Fed"))
                YTDTips += Nz(Check("Tips"))
                YTDSS += Nz(Check("SS"))
                YTDMedicare += Nz(Check("Medicare"))
                YTDStateTax += Nz(Check("StateTax"))
                YTDNet += Nz(Check("Net"))
                YTDAEIC += Nz(Check("AEIC"))
                ytdDD1 += Nz(Check("DD1"))
                ytdDD2 += Nz(Check("DD2"))
                ytdDD3 += Nz(Check("DD3"))
                ytdDD4 += Nz(Check("DD4"))
                ytdPD1 += Nz(Check("PD1"))
                ytdPD2 += Nz(Check("PD2"))
                ytdPD3 += Nz(Check("PD3"))
                ytdPD4 += Nz(Check("PD4"))
                ytdFedTaxable += Nz(Check("FedTaxable"))
                ytdSSMedTaxable += Nz(Check("SSMedTaxable"))
                ytdStateTaxable += Nz(Check("StateTaxable"))
            Next
            lblYTDHours.Text = FormatNumber(YTDHours, 2)
            lblYTDOvertimeHours.Text = FormatNumber(YTDOvertimeHours, 2)
            lblYTDGross.Text = FormatCurrency(YTDGross)
            lblYTDFed.Text = FormatCurrency(YTDFed)
            lblYTDSS.Text = FormatCurrency(YTDSS)
            lblYTDMedicare.Text = FormatCurrency(YTDMedicare)
            lblYTDStateTax.Text = FormatCurrency(YTDStateTax)
            lblYTDAEIC.Text = FormatCurrency(YTDAEIC)
            lblYTDNet.Text = FormatCurrency(YTDNet)
            lblYTDFedTaxable.Text = FormatCurrency(ytdFedTaxable)
            lblYTDSSMedTaxable.Text = FormatCurrency(ytdSSMedTaxable)
            lblYTDStateTaxable.Text = FormatCurrency(ytdStateTaxable)
            ' Both 941 figures are the period's gross times a multiplier from the settings. With a
            ' multiplier of 0.124, a gross of 1000 gives 124.
            lblYTDSS941.Text = FormatCurrency(YTDGross * My.Settings.SS941Multiplier)
            lblYTDMed941.Text = FormatCurrency(YTDGross * My.Settings.Med941Multiplier)

            ' The grids are rebuilt on every call, holding only the deductions this employee has
            ' switched on, with the sums taken above.
            GridPreTax.Rows.Clear()
            GridOtherDeductions.Rows.Clear()
            If Emp IsNot Nothing Then
                If ColumnBool(Emp("P1Visible")) Then GridPreTax.Rows.Add(My.Settings.PD1Title, ytdPD1)
                If ColumnBool(Emp("P2Visible")) Then GridPreTax.Rows.Add(My.Settings.PD2Title, ytdPD2)
                If ColumnBool(Emp("P3Visible")) Then GridPreTax.Rows.Add(My.Settings.PD3Title, ytdPD3)
                If ColumnBool(Emp("P4Visible")) Then GridPreTax.Rows.Add(My.Settings.PD4Title, ytdPD4)
                If ColumnBool(Emp("D1Visible")) Then GridOtherDeductions.Rows.Add(My.Settings.DD1Title, ytdDD1)
                If ColumnBool(Emp("D2Visible")) Then GridOtherDeductions.Rows.Add(My.Settings.DD2Title, ytdDD2)
                If ColumnBool(Emp("D3Visible")) Then GridOtherDeductions.Rows.Add(My.Settings.DD3Title, ytdDD3)
                If ColumnBool(Emp("D4Visible")) Then GridOtherDeductions.Rows.Add(My.Settings.DD4Title, ytdDD4)
            End If

            ' FillListViewAll refills curQtrTotals, so it has to run before ShowCompanyTotals
            ' reads them.
            CurEmpMonthlyTotals()
            FillListViewAll()
            ShowCompanyTotals()
        Catch ex As Exception
            ReportError("PayChecksPrem ShowEmployee line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The company tab: the totals FillListViewAll gathered, with the hours and net of the same
    ''' checks.
    ''' </summary>
    Private Sub ShowCompanyTotals()
        ' Hours and net are not part of curQtrTotals, so they are summed here straight from Wages,
        ' across all employees in the period.
        Dim CoHours, CoOvertimeHours, CoNet As Double
        ' Mid from character 6 drops the five-character " And " that begins PeriodFilter.
        For Each Check As DataRowView In New DataView(LordeTraDataSet.Wages, Mid(PeriodFilter(), 6), "", DataViewRowState.CurrentRows)
            CoHours += Nz(Check("Hours"))
            CoOvertimeHours += Nz(Check("OvertimeHours"))
            CoNet += Nz(Check("Net"))
        Next
        lblCoHours.Text = FormatNumber(CoHours, 2)
        lblCoOvertimeHours.Text = FormatNumber(CoOvertimeHours, 2)
        lblCoGross.Text = FormatCurrency(curQtrTotals.Gross)
        lblCoFed.Text = FormatCurrency(curQtrTotals.Fed)
        lblCoSS.Text = FormatCurrency(curQtrTotals.SS)
        lblCoMedicare.Text = FormatCurrency(curQtrTotals.Medicare)
        lblCoStateTax.Text = FormatCurrency(curQtrTotals.StateTax)
        lblcoAEIC.Text = FormatCurrency(curQtrTotals.AEIC)
        lblcoNet.Text = FormatCurrency(CoNet)
        lblCo941SS.Text = FormatCurrency(curQtrTotals.Gross * My.Settings.SS941Multiplier)
        lblCo941Med.Text = FormatCurrency(curQtrTotals.Gross * My.Settings.Med941Multiplier)
    End Sub

    ''' <summary>
    ''' While a check is edited only the check and its buttons can be used.
    ''' </summary>
    Private Sub EnableEditing(ByVal Editing As Boolean)
        grpCheck.Enabled = Editing
        ToolStripSave.Visible = Editing
        ' Save is switched off on every change of mode, so a check must be calculated before it
        ' can be saved.
        btnSave.Enabled = False
        ' The check's buttons take the place of the screen's.
        WagesToolStrip.Visible = Not Editing
        ComboBox1.Enabled = Not Editing
        TabControl1.Enabled = Not Editing
        If Not Editing Then lblStateTaxMsg.Text = ""
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            Dim Emp As DataRowView = EmployeesBindingSource.Current
            If Emp Is Nothing Then
                MessageBox.Show("Add an employee first.", "New Paycheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' AddNew places the row in the wages binding. Its fields are filled before anything
            ' reads it.
            Dim Check As DataRowView = WagesBindingSource.AddNew()
            Check("EmpID") = Emp("RecID")
            Check("PayPeriodEnding") = Today
            Check("CheckDate") = Today
            Check("CurYear") = Year(Today)
            ' Every amount starts at 0 rather than null, so the sums and calculations meet
            ' numbers.
            For Each Column As String In Split("Tips,Gross,Fed,StateTax,SS,Medicare,AEIC,Hours,OvertimeHours,Net,DD1,DD2,DD3,DD4,PD1,PD2,PD3,PD4,FedTaxable,StateTaxable,SSMedTaxable", ",")
                Check(Column) = 0
            Next
            ' A salaried employee's rate is for the year.
            If Emp("PayType") & "" = "Salaried" Then Check("Gross") = Cents(Nz(Emp("Rate")) / PeriodsPerYear(Emp("PayPeriod") & ""))
            ' Mono's BindingSource leaves the position where it was once the list holds rows.
            WagesBindingSource.Position = WagesBindingSource.IndexOf(Check)
            ' A new check counts as not yet calculated, so btnSave_Click will not store it.
            Calculated = False
            WagesBindingSource.ResetCurrentItem()
            ShowEntries()
            EnableEditing(True)
            HoursTextBox.Focus()
        Catch ex As Exception
            ReportError("PayChecksPrem btnNew line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any other pay period, an empty one included, is treated as monthly.
    ''' </summary>
    Private Function PeriodsPerYear(ByVal PayPeriod As String) As Integer
        Select Case PayPeriod
            Case "Daily" : Return DailyFactor
            Case "Weekly" : Return WeeklyFactor
            Case "Biweekly" : Return BiWeeklyFactor
            Case "Semimonthly" : Return SemiMonthlyFactor
            Case Else : Return MonthlyFactor
        End Select
    End Function

    ''' <summary>
    ''' An hourly employee's gross follows the hours and overtime hours.
    ''' </summary>
    Private Sub GrossFromHours()
        ' Needs a current employee; it is reached only while a check is being edited, which
        ' btnNew_Click allows only when an employee exists.
        If EmployeesBindingSource.Current("PayType") & "" <> "Hourly" Then Exit Sub
        ' Only hours typed since change the gross, so a gross from the reverse calculator stays.
        If Not (HoursTextBox.Modified Or OvertimeHoursTextBox.Modified) Then Exit Sub
        CalculateGrossPay()
        ' The boxes are written into the row so that the later calculation reads the new hours and
        ' gross.
        HoursTextBox.DataBindings("Text").WriteValue()
        OvertimeHoursTextBox.DataBindings("Text").WriteValue()
        GrossTextBox.DataBindings("Text").WriteValue()
        ' Clearing Modified means a later validation without new typing leaves the gross as it is.
        HoursTextBox.Modified = False
        OvertimeHoursTextBox.Modified = False
    End Sub

    ''' <summary>
    ''' The entry boxes of a check, in screen order.
    ''' </summary>
    Private Function EntryBoxes() As TextBox()
        Return New TextBox() {HoursTextBox, OvertimeHoursTextBox, GrossTextBox, TipsTextBox, FedTextBox, SSTextBox, MedicareTextBox, StateTaxTextBox, AEICTextBox, DD1TextBox, DD2TextBox, DD3TextBox, DD4TextBox, TextBoxCheckNo, TextBoxNotes}
    End Function

    ''' <summary>
    ''' Shows the check's row again in its boxes (Mono's BindingSource does not on ResetCurrentItem).
    ''' </summary>
    Private Sub ShowEntries()
        ' The pre-tax boxes and the taxable and net labels are read again along with the entry
        ' boxes.
        Dim Boxes As New List(Of Control)(EntryBoxes())
        Boxes.AddRange(New Control() {PD1TextBox, PD2TextBox, PD3TextBox, PD4TextBox, lblNet, lblTaxableFed, lblTaxableSSMed, lblTaxableState})
        For Each Box As Control In Boxes
            Box.DataBindings("Text").ReadValue()
        Next
        ' The dates are read through Value, since the pickers' Text bindings only write back (see
        ' Load).
        PayPeriodPicker.DataBindings("Value").ReadValue()
        CheckDatePicker.DataBindings("Value").ReadValue()
    End Sub

    Private Sub Hours_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursTextBox.Validated, OvertimeHoursTextBox.Validated
        Try
            ' Validation outside editing, such as when focus leaves a disabled box, changes
            ' nothing.
            If Not grpCheck.Enabled Then Exit Sub
            GrossFromHours()
            UpdateNet()
        Catch ex As Exception
            ReportError("PayChecksPrem Hours Validated line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Amounts changed by hand: the net follows.
    ''' </summary>
    Private Sub Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossTextBox.Validated, FedTextBox.Validated, SSTextBox.Validated, MedicareTextBox.Validated, StateTaxTextBox.Validated, AEICTextBox.Validated, DD1TextBox.Validated, DD2TextBox.Validated, DD3TextBox.Validated, DD4TextBox.Validated
        Try
            If grpCheck.Enabled Then UpdateNet()
        Catch ex As Exception
            ReportError("PayChecksPrem Amount Validated line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub lblTaxable_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTaxableFed.Validated, lblTaxableSSMed.Validated, lblTaxableState.Validated
        ' A taxable amount is shown as currency.
        If IsNumeric(sender.Text) Then sender.Text = FormatCurrency(sender.Text)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Try
            ' Validate commits the box that has focus before the figures are used.
            Me.Validate()
            HandOnBoxes(Me, WagesBindingSource)
            GrossFromHours()
            CalculateCheck()
            ' Save becomes possible only if the calculation left Calculated set.
            btnSave.Enabled = Calculated
        Catch ex As Exception
            ReportError("PayChecksPrem btnCalculate line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnReverseCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverseCalculator.Click
        Try
            Me.Validate()
            HandOnBoxes(Me, WagesBindingSource)
            Dim Wanted As String = InputBox("The net pay wanted:", "Reverse Paycheck")
            ' Cancelling the InputBox returns an empty string, which is not numeric, so nothing
            ' happens; zero and negative amounts are ignored too.
            If Not IsNumeric(Wanted) OrElse CDbl(Wanted) <= 0 Then Exit Sub
            Cursor = Cursors.WaitCursor
            ReverseCalculate(CDbl(Wanted))
            btnSave.Enabled = Calculated
        Catch ex As Exception
            ReportError("PayChecksPrem btnReverseCalculator line: " & Erl() & " ", ex)
        Finally
            ' The cursor is restored here on every path, whether the method returns early or
            ' fails.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.Validate()
            HandOnBoxes(Me, WagesBindingSource)
            ' The check number is required: a tooltip below the box explains this for three
            ' seconds and focus returns to the box.
            If Trim(TextBoxCheckNo.Text) = "" Then
                ToolTip1.ToolTipTitle = "Please Check Your Input"
                ToolTip1.Show("A check number is required", TextBoxCheckNo, 0, TextBoxCheckNo.Height, 3000)
                TextBoxCheckNo.Focus()
                Exit Sub
            End If
            If Not Calculated Then Exit Sub
            UpdateNet()
            Dim Check As DataRowView = WagesBindingSource.Current
            ' The year follows the pay period, not the check date. A period ending December 31
            ' that is paid in January is filed under the earlier year.
            Check("CurYear") = Year(Check("PayPeriodEnding"))
            ' EndEdit commits the row to the table before Update sends it to the database.
            WagesBindingSource.EndEdit()
            WagesTableAdapter.Update(LordeTraDataSet.Wages)
            ' The saved check's key is the database's: fill again.
            WagesTableAdapter.Fill(LordeTraDataSet.Wages)
            EnableEditing(False)
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnSave line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' RejectChanges throws away every pending change in Wages, not only those of the
            ' current check.
            WagesBindingSource.CancelEdit()
            LordeTraDataSet.Wages.RejectChanges()
            EnableEditing(False)
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnCancel line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If WagesBindingSource.Current Is Nothing Then Exit Sub
            ' The deletion is confirmed by check number and written to the database at once.
            If MessageBox.Show("Delete check number " & WagesBindingSource.Current("CheckNo") & "?", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            WagesBindingSource.RemoveCurrent()
            WagesTableAdapter.Update(LordeTraDataSet.Wages)
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnDelete line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The year picked in DialogYears, starting at the year shown; 0 when none is picked.
    ''' </summary>
    Private Function ChooseYear() As Integer
        ' Tag passes the year shown as the dialog's starting year; the Using block disposes the
        ' dialog.
        Using Years As New DialogYears
            Years.Tag = QtrToShow.curYear
            If Years.ShowDialog(Me) <> DialogResult.OK Then Return 0
            Return Years.SelectedYear
        End Using
    End Function

    Private Sub btnYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYear.Click
        Try
            Dim Chosen As Integer = ChooseYear()
            ' A zero from ChooseYear means the dialog was cancelled.
            If Chosen = 0 Then Exit Sub
            btnYear.Text = Chosen
            SetQtrToShow()
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnYear line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnDuration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuration.Click
        Try
            Using Duration As New DialogDuration
                ' Tag passes the current duration's index so the dialog can start on it.
                Duration.Tag = Array.IndexOf(Durations, btnDuration.Text)
                If Duration.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                btnDuration.Text = Duration.QtrSelected
            End Using
            SetQtrToShow()
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnDuration line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btn941_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn941.Click
        Try
            ' The form receives the duration and year text joined by a space, together with the
            ' 941 table and its adapter.
            Using Dialog941 As New Form941(btnDuration.Text & " " & btnYear.Text, LordeTraDataSet.Forms941, Forms941TableAdapter)
                Dialog941.ShowDialog(Me)
            End Using
        Catch ex As Exception
            ReportError("PayChecksPrem btn941 line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnPurge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurge.Click
        Try
            Dim PurgeYear As Integer = ChooseYear()
            If PurgeYear = 0 Then Exit Sub
            If MessageBox.Show("Delete every paycheck of " & PurgeYear & "? This cannot be undone.", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then Exit Sub
            ' Select spans all employees, so every check of that year is marked deleted, and
            ' Update then removes them from the database.
            For Each Row As DataRow In LordeTraDataSet.Wages.Select("CurYear=" & PurgeYear)
                Row.Delete()
            Next
            WagesTableAdapter.Update(LordeTraDataSet.Wages)
            ShowEmployee()
        Catch ex As Exception
            ReportError("PayChecksPrem btnPurge line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnPrtScr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtScr.Click
        Try
            With PrintDialog1
                .AllowPrintToFile = False
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    PrintScreen(.PrinterSettings)
                End If
            End With
        Catch ex As Exception
            ReportError("PayChecksPrem btnPrtScr line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub btnPrintCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintCheck.Click
        Try
            If WagesBindingSource.Current Is Nothing Then Exit Sub
            ' The check's year-to-date figures go to the print form along with the employee and
            ' the check.
            Dim ytd As YTDFigures = CheckYTD(WagesBindingSource.Current)
            Dim CheckPrint As New FormCheckPrint(EmployeesBindingSource.Current, WagesBindingSource.Current, ytd)
            CheckPrint.ShowDialog(Me)
        Catch ex As Exception
            ReportError("PayChecksPrem btnPrintCheck line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The history report: every employee's checks of the year and duration shown, as on the All
    ''' Employees tab, previewed, then printed on the printer chosen.
    ''' </summary>
    Private Sub btnPrtRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtRpt.Click
        Try
            ' The preview gets its own document, built fresh.
            PrintPreviewDialog1.Document = HistoryReport()
            PrintPreviewDialog1.ShowDialog()
            ' Printed from here on a document of its own: under Mono the preview's print button does
            ' not print and the previewed document keeps printing to the preview.
            PrintDialog1.AllowPrintToFile = False
            PrintDialog1.Document = HistoryReport()
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then PrintDialog1.Document.Print()
        Catch ex As Exception
            ReportError("PayChecksPrem btnPrtRpt line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Assigning to the function name returns the document. Each call builds a new document and
    ''' attaches both handlers, so the preview and the printer never share one.
    ''' </summary>
    Private Function HistoryReport() As System.Drawing.Printing.PrintDocument
        HistoryReport = New System.Drawing.Printing.PrintDocument
        HistoryReport.DocumentName = "Paycheck History"
        AddHandler HistoryReport.BeginPrint, AddressOf Report_BeginPrint
        AddHandler HistoryReport.PrintPage, AddressOf Report_PrintPage
    End Function

    ''' <summary>
    ''' The preview and the printer each print the report from its start.
    ''' </summary>
    Private Sub Report_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        ' The fonts are created for each print run, and the counters return to the first group, so
        ' every run starts on page one.
        TitleFont = New Font("Arial", 14, FontStyle.Bold)
        HeaderFont = New Font("Arial", 8, FontStyle.Bold)
        PrintFont = New Font("Arial", 9)
        GroupFont = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Italic)
        count = 0
        GroupCount = 0
        GroupItemCount = 0
    End Sub

    ''' <summary>
    ''' GroupCount and GroupItemCount say where the last page stopped; count is the checks printed.
    ''' </summary>
    Private Sub Report_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Mono's printer graphics place text in points, not in hundredths of an inch as the rest.
        Dim TextScale As Single = IIf(Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not CType(sender, System.Drawing.Printing.PrintDocument).PrintController.IsPreview, 0.72F, 1.0F)
        ' Both coordinates are scaled. Under Mono printing, x = 100 hundredths of an inch becomes
        ' 72 points, which is still one inch.
        Dim Put = Sub(Text As String, TextFont As Font, x As Single, y0 As Single) e.Graphics.DrawString(Text, TextFont, Brushes.Black, x * TextScale, y0 * TextScale)
        Dim Left As Single = e.MarginBounds.Left
        Dim y As Single = e.MarginBounds.Top
        ' Line heights are in hundredths of an inch: the font's height at 100 dpi plus 2.
        Dim LineHeight As Single = PrintFont.GetHeight(100) + 2
        ' The margin width is split evenly between the list's columns: 650 across 6 columns gives
        ' about 108 per column.
        Dim ColumnWidth As Single = e.MarginBounds.Width / ListViewAll.Columns.Count
        Dim i As Integer

        ' The title reuses the company totals caption, so it names the same year or quarter.
        Put(Replace(GrpCoTotals.Text, "Company Totals", "Paycheck History"), TitleFont, Left, y)
        ' Every page repeats the title and the column headings before any rows.
        y += TitleFont.GetHeight(100) * 2
        For i = 0 To ListViewAll.Columns.Count - 1
            Put(ListViewAll.Columns(i).Text, HeaderFont, Left + i * ColumnWidth, y)
        Next
        y += LineHeight * 1.5F

        ' The loop resumes at the group and row where the previous page stopped.
        Do While GroupCount < ListViewAll.Groups.Count
            Dim EmpGroup As ListViewGroup = ListViewAll.Groups(GroupCount)
            ' A group header is printed only at the start of a group that has rows, and only if
            ' there is room for the header and at least one row; otherwise it moves to the next
            ' page.
            If GroupItemCount = 0 And EmpGroup.Items.Count > 0 Then
                If y + LineHeight * 2 > e.MarginBounds.Bottom Then e.HasMorePages = True : Exit Sub
                Put(EmpGroup.Header, GroupFont, Left, y)
                y += GroupFont.GetHeight(100) + 2
            End If
            Do While GroupItemCount < EmpGroup.Items.Count
                ' When the page is full, the position is kept in GroupItemCount and the same row
                ' starts the next page.
                If y + LineHeight > e.MarginBounds.Bottom Then e.HasMorePages = True : Exit Sub
                For i = 0 To EmpGroup.Items(GroupItemCount).SubItems.Count - 1
                    Put(EmpGroup.Items(GroupItemCount).SubItems(i).Text, PrintFont, Left + i * ColumnWidth, y)
                Next
                y += LineHeight
                GroupItemCount += 1
                count += 1
            Loop
            ' Once a group is finished, its rows start again from 0 for the next group.
            GroupItemCount = 0
            GroupCount += 1
        Loop

        y += LineHeight
        ' The totals come from curQtrTotals as the last FillListViewAll left them; count is the
        ' number of checks printed over all pages.
        Put(count & " checks     Gross " & FormatCurrency(curQtrTotals.Gross) & "     Tips " & FormatCurrency(curQtrTotals.Tips) & _
            "     Federal " & FormatCurrency(curQtrTotals.Fed), HeaderFont, Left, y)
        Put("SS " & FormatCurrency(curQtrTotals.SS) & "     Medicare " & FormatCurrency(curQtrTotals.Medicare) & _
            "     State " & FormatCurrency(curQtrTotals.StateTax), HeaderFont, Left, y + LineHeight)
        e.HasMorePages = False
    End Sub

End Class
