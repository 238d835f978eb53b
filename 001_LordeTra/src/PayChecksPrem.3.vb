' Calculates paychecks on a payroll form: it builds per-month total rows in two list views, works
' out gross pay from hours, and computes a check's deductions, taxes and net. It can also search
' for the gross that gives a wanted net. CheckCalculate gathers the deductions and passes the
' employee's settings and year-to-date figures to the tax calculator. It then applies setting
' overrides through ByDefault and writes every amount into the current Wages row, after which
' UpdateNet derives the net. ReverseCalculate drives CheckCalculate over and over with trial
' grosses. Monthly list rows hold their totals as currency text, which is parsed back with CDbl on
' each update.
Imports System.Data.SqlServerCe
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.io
Imports System.Runtime.InteropServices
Imports LordeTra.Module1

Partial Public Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Month number (1 to 12) of the wage row last passed to CalculateMonthlyTotals.
    ''' </summary>
    Dim PayPeriodMonth As Integer

    ''' <summary>
    ''' Adds one wage row into the lstViewMonths row whose text is that month's name, and creates
    ''' the row if none matches. Rows are keyed by month name only, so the same month in different
    ''' years lands in one row. Columns 1 to 7 hold gross, Fed, SS, Medicare, state tax, AEIC and
    ''' net; 8 and 9 hold gross times each 941 multiplier; 10 holds their sum; 11 holds column 10
    ''' plus Fed.
    ''' </summary>
    Private Sub CalculateMonthlyTotals(ByVal WageDrv As DataRowView)
        PayPeriodMonth = WageDrv("PayPeriodEnding").month
        Dim i As Integer = 0
        Dim MonthFound As Boolean
        Dim dtTotalsRow As ListViewItem

        ' Linear search that stops at the first row with this month's name.
        For i = 0 To lstViewMonths.Items.Count - 1
            If lstViewMonths.Items.Item(i).Text = MonthName(PayPeriodMonth) Then
                MonthFound = True
                dtTotalsRow = lstViewMonths.Items.Item(i)
                Exit For
            End If
        Next i

        If MonthFound = True Then
            'Add To the Existing Month Created
            dtTotalsRow.SubItems.Item(1).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) + WageDrv("Gross"))
            dtTotalsRow.SubItems.Item(2).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(2).Text) + WageDrv("Fed"))
            dtTotalsRow.SubItems.Item(3).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(3).Text) + WageDrv("SS"))
            dtTotalsRow.SubItems.Item(4).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(4).Text) + WageDrv("Medicare"))
            dtTotalsRow.SubItems.Item(5).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(5).Text) + WageDrv("StateTax"))
            dtTotalsRow.SubItems.Item(6).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(6).Text) + WageDrv("AEIC"))
            dtTotalsRow.SubItems.Item(7).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(7).Text) + WageDrv("Net"))
            dtTotalsRow.SubItems.Item(8).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(8).Text) + (WageDrv("Gross") * My.Settings.SS941Multiplier))
            dtTotalsRow.SubItems.Item(9).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(9).Text) + (WageDrv("Gross") * My.Settings.Med941Multiplier))

            ' Column 10 is recomputed from the accumulated gross in column 1, which was updated
            ' just above, rather than summed. Column 11 then adds the accumulated Fed from column
            ' 2. Example: with multipliers 0.1 and 0.02 and a month gross of 2000, column 10 is
            ' 240.
            dtTotalsRow.SubItems.Item(10).Text = FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)))
            dtTotalsRow.SubItems.Item(11).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(10).Text) + CDbl(dtTotalsRow.SubItems.Item(2).Text))

        Else
            'Create a new Item and add it
            dtTotalsRow = New ListViewItem
            dtTotalsRow.Text = MonthName(PayPeriodMonth)

            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Fed"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("SS"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Medicare"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("StateTax"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("AEIC"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Net"))))

            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross") * My.Settings.SS941Multiplier)))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross") * My.Settings.Med941Multiplier)))

            ' SubItems(0) is the item's own text, so Item(1) is the gross added just above.
            dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text))))
            dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)) + CDbl(WageDrv("Fed"))))

            ' The row only appears in the list once all twelve subitems exist.
            lstViewMonths.Items.Add(dtTotalsRow)

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds lsvCurEmpMonths from every row in WagesDataGridView. Clearing first lets repeated
    ''' calls start over instead of adding onto old totals. These rows have eleven subitems, one
    ''' fewer than lstViewMonths; there is no Fed-plus-941 column.
    ''' </summary>
    Private Sub CurEmpMonthlyTotals()

        lsvCurEmpMonths.Items.Clear()
        Dim i, j As Integer
        Dim MonthFound As Boolean
        Dim dtTotalsRow As ListViewItem
        Dim RowCells As DataGridViewCellCollection

        For i = 0 To WagesDataGridView.RowCount - 1

            RowCells = WagesDataGridView.Rows(i).Cells

            ' Reset for each grid row, so a match found for an earlier row does not carry over.
            MonthFound = False

            For j = 0 To lsvCurEmpMonths.Items.Count - 1
                If lsvCurEmpMonths.Items.Item(j).Text = MonthName(CDate(RowCells("PayPeriodEnding").Value).Month) Then
                    MonthFound = True
                    dtTotalsRow = lsvCurEmpMonths.Items.Item(j)
                    Exit For
                End If
            Next j

            If MonthFound = True Then
                'Add To the Existing Month Created
                dtTotalsRow.SubItems.Item(1).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) + RowCells("Gross").Value)
                dtTotalsRow.SubItems.Item(2).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(2).Text) + RowCells("Fed").Value)
                dtTotalsRow.SubItems.Item(3).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(3).Text) + RowCells("SS").Value)
                dtTotalsRow.SubItems.Item(4).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(4).Text) + RowCells("Medicare").Value)
                dtTotalsRow.SubItems.Item(5).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(5).Text) + RowCells("StateTax").Value)
                dtTotalsRow.SubItems.Item(6).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(6).Text) + RowCells("AEIC").Value)
                dtTotalsRow.SubItems.Item(7).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(7).Text) + RowCells("Net").Value)
                ' Columns 8 to 10 are recomputed from the accumulated gross in column 1 rather
                ' than summed. This relies on column 1 being updated first.
                dtTotalsRow.SubItems.Item(8).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.SS941Multiplier)
                dtTotalsRow.SubItems.Item(9).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.Med941Multiplier)
                dtTotalsRow.SubItems.Item(10).Text = FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)))
            Else
                'Create a new Item and add it
                dtTotalsRow = New ListViewItem
                dtTotalsRow.Text = MonthName(CDate(RowCells("PayPeriodEnding").Value).Month)

                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("Gross").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("Fed").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("SS").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("Medicare").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("StateTax").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("AEIC").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(RowCells("Net").Value)))
                ' Built from the gross just added at SubItems(1), so a new month row starts
                ' consistent with later recomputation.
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.SS941Multiplier))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.Med941Multiplier))
                dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text))))

                lsvCurEmpMonths.Items.Add(dtTotalsRow)

            End If

        Next i

    End Sub

    ''' <summary>
    ''' Applies both multipliers to the same base. Example: taxable 1000 with multipliers 0.1 and
    ''' 0.02 gives 100 + 20 = 120. If an exception is reported, the function returns its default
    ''' value of 0.
    ''' </summary>
    Private Function Calculate941(ByVal Taxable As Double) As Double
        Try
            Calculate941 = Taxable * My.Settings.SS941Multiplier + Taxable * My.Settings.Med941Multiplier
        Catch ex As Exception
            ReportError("PayChecksPrem Calculate941  line: " & Erl() & " ", ex)
        End Try

    End Function
    ''' <summary>
    ''' Runs a normal calculation, showing its messages, under a wait cursor. Finally restores the
    ''' cursor whether or not the calculation throws.
    ''' </summary>
    Private Sub CalculateCheck()
        Try
            Cursor = Cursors.WaitCursor
            CheckCalculate(False)

        Catch ex As Exception
            ReportError("PayChecksPrem btnCalculateCheck line: " & Erl() & " ", ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Non-numeric or negative hours are written back as 0, so the user sees the corrected value.
    ''' Gross is hours times Rate plus overtime hours times OvertimeRate of the current employee.
    ''' Example: 40 hours at 15 plus 5 overtime hours at 22.5 gives 600 + 112.5 = 712.5.
    ''' </summary>
    Private Sub CalculateGrossPay()
        Dim Hours, OverTimeHours As Double
        Try

            If IsNumeric(HoursTextBox.Text) = False Then HoursTextBox.Text = 0
            If CDbl(HoursTextBox.Text) < 0 Then HoursTextBox.Text = 0
            If IsNumeric(OvertimeHoursTextBox.Text) = False Then OvertimeHoursTextBox.Text = 0
            If CDbl(OvertimeHoursTextBox.Text) < 0 Then OvertimeHoursTextBox.Text = 0

            Hours = CDbl(HoursTextBox.Text)
            If IsNumeric(OvertimeHoursTextBox.Text) = True Then
                OverTimeHours = CDbl(OvertimeHoursTextBox.Text)
            End If
            GrossTextBox.Text = (Hours * EmployeesBindingSource.Current("Rate")) _
                                            + (OverTimeHours * EmployeesBindingSource.Current("OvertimeRate"))
        Catch ex As Exception
            ReportError("PayChecksPrem CalculateGrossPay  line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the filter on the table's DefaultView itself, so the filter stays on that shared view
    ''' after the call. Returns the first matching row; with no match, Item(0) throws.
    ''' </summary>
    Public Function getRow(ByVal dt As DataTable, ByVal aFilter As String) As System.Data.DataRowView

        Dim dv As System.Data.DataView

        dv = dt.DefaultView
        dv.RowFilter = aFilter
        Return dv.Item(0)

    End Function

    ''' <summary>
    ''' Works out the current check from its gross and tips through LocalCalculator, following the
    ''' tax calculation defaults and the employee's settings, and writes the amounts and the net
    ''' into the check. Reverse is True while the reverse paycheck calculator tries grosses:
    ''' then the calculator's messages are not shown.
    ''' </summary>
    Friend Sub CheckCalculate(ByVal Reverse As Boolean)
        ' Both binding sources must already be positioned on the employee and check being
        ' calculated.
        Dim Emp As DataRowView = EmployeesBindingSource.Current
        Dim Check As DataRowView = WagesBindingSource.Current
        Dim Gross As Double = Nz(Check("Gross"))
        Dim Tips As Double = Nz(Check("Tips"))
        ' Sized 0 to 4, but only indexes 1 to 4 are used, matching the column suffixes PD1 to PD4
        ' and DD1 to DD4.
        Dim PD(4), DD(4) As Double
        Dim FedPretax, SSMedPretax, StatePretax As Double
        Dim i As Integer

        For i = 1 To 4
            ' A hidden deduction stays 0, and that 0 is still written into the check below.
            If ColumnBool(Emp("P" & i & "Visible")) Then PD(i) = Cents(Deduction(Emp("P" & i & "Calc"), My.Settings.Item("PD" & i & "Calc"), Gross))
            If ColumnBool(Emp("D" & i & "Visible")) Then DD(i) = Cents(Deduction(Emp("D" & i & "Calc"), My.Settings.Item("DD" & i & "Calc"), Gross))
            ' A pretax deduction lowers a tax's base unless the defaults keep it taxable for that tax.
            If Not My.Settings.Item("PD" & i & "FedTaxable") Then FedPretax += PD(i)
            If Not My.Settings.Item("PD" & i & "SSMedTaxable") Then SSMedPretax += PD(i)
            If Not My.Settings.Item("PD" & i & "StateTaxable") Then StatePretax += PD(i)
        Next

        ' The Allowance row's EmployeeSS and Medicare values are replaced with the current
        ' settings, so the calculator uses them instead of the loaded values.
        Dim Tables As DataSet = LoadTaxTables(Emp("PayPeriod") & "", Emp("FilingStatus") & "")
        Tables.Tables("Allowance").Rows(0)("EmployeeSS") = My.Settings.EmployeeSS
        Tables.Tables("Allowance").Rows(0)("Medicare") = My.Settings.Medicare

        Dim TaxEmp As New LocalCalculator.Employee
        With TaxEmp
            .UserName = UserName
            .HDSN = ProdHDSN
            .PayPeriod = Emp("PayPeriod") & ""
            .FilingStatus = Emp("FilingStatus") & ""
            .AEIC = ColumnBool(Emp("AEIC"))
            .Allowance = Nz(Emp("Allowances"))
            .AdditionalAllowances = Nz(Emp("AdditionalAllowances"))
            .StateExemptions = Nz(Emp("StateExemptions"))
            .HeadOfHousehold = ColumnBool(Emp("HeadOfHousehold"))
            .BothSpousesFilingCert = ColumnBool(Emp("BothSpousesFilingCert"))
            .grossamt = Gross
            .TipsEarned = Tips
            Dim ytd As YTDFigures = CheckYTD(Check)
            ' CheckYTD counts this check too, so its own gross and tips are taken off. Example:
            ' earlier checks of 5000 gross and 200 tips plus this check's 1000 and 50 give 6250 -
            ' 1050 = 5200.
            .YTDGross = ytd.Gross + ytd.Tips - Gross - Tips
            .PayPeriodEnding = Check("PayPeriodEnding")
            .TaxState = TaxState()
            .TaxStateMsg = StateMsg
            .Msg = ""
        End With
        ' Only the federal and SS/Medicare pretax amounts go into the calculator. The state pretax
        ' amount is applied to TaxEmp after CalculateTempCheck.
        Dim Calculator As New LocalCalculator.Calc(Tables, TaxEmp, FedPretax, SSMedPretax)
        Calculator.CalculateTempCheck()
        ' The calculator starts the state base at the gross; the state pretax rule applies here.
        TaxEmp.StateTaxable = Gross - StatePretax

        Dim StateTax As Double = 0
        ' Blank or "Automatic" uses the calculator, but only when a subscription state exists. Any
        ' other setting goes through ByDefault with 0 as the automatic amount. Example: "3%" on a
        ' gross of 1000 gives 30.
        If Trim(My.Settings.StateCalculation) = "" Or My.Settings.StateCalculation = "Automatic" Then
            If TaxEmp.TaxState = "" Then
                lblStateTaxMsg.Text = "No state tax subscription: state tax is not calculated"
            Else
                StateTax = Calculator.CalcStateTax()
                lblStateTaxMsg.Text = StateName & " tax calculated"
            End If
        Else
            lblStateTaxMsg.Text = ""
            StateTax = ByDefault(My.Settings.StateCalculation, 0, Gross)
        End If

        ' Every PD and DD column is written, so deductions that are now hidden are cleared to 0.
        For i = 1 To 4
            Check("PD" & i) = PD(i)
            Check("DD" & i) = DD(i)
        Next
        ' The calculator's amount is passed as the automatic value, so a fixed or percent setting
        ' replaces it.
        Check("Fed") = Cents(ByDefault(My.Settings.FedCalculation, TaxEmp.FedTax, Gross))
        Check("SS") = Cents(ByDefault(My.Settings.SSCalculation, TaxEmp.SSTax, Gross))
        Check("Medicare") = Cents(ByDefault(My.Settings.MediCalculation, TaxEmp.MedicareTax, Gross))
        Check("StateTax") = Cents(StateTax)
        Check("AEIC") = Cents(TaxEmp.AEICAmt)
        ' FedTaxable is derived here from gross plus tips less the federal pretax amount. The
        ' SS/Medicare and state bases come from TaxEmp.
        Check("FedTaxable") = Cents(Gross + Tips - FedPretax)
        Check("SSMedTaxable") = Cents(TaxEmp.SSMedTaxable)
        Check("StateTaxable") = Cents(TaxEmp.StateTaxable)
        ' Must follow the writes above, because UpdateNet reads these amounts back from the row.
        ' ResetCurrentItem then refreshes the bound controls.
        UpdateNet()
        WagesBindingSource.ResetCurrentItem()
        ShowEntries()
        ' Suppressed during reverse trials, so a search does not raise a dialog for every trial
        ' gross.
        If Not Reverse AndAlso TaxEmp.Msg & "" <> "" Then MessageBox.Show(TaxEmp.Msg, "Tax Calculation", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Calculated = True
    End Sub

    ''' <summary>
    ''' Applies a calculation setting as formOverrides and PayrollDetail write it: "Automatic" (or
    ''' blank) keeps the calculated amount, "25" is a fixed amount and "7.5%" that percent of the
    ''' gross.
    ''' </summary>
    Private Function ByDefault(ByVal Setting As String, ByVal Automatic As Double, ByVal Gross As Double) As Double
        ' Example: "7.5%" loses its sign and spaces to become 7.5, and on a gross of 1000 yields
        ' 75. Text that is not a number yields 0 through Nz.
        Setting = Trim(Setting)
        If Setting = "" Or Setting = "Automatic" Then Return Automatic
        If Setting.EndsWith("%") Then Return Gross * Nz(Trim(Setting.TrimEnd("%"c))) / 100
        Return Nz(Setting)
    End Function

    ''' <summary>
    ''' A deduction follows the employee's own Calc, else the default for all employees.
    ''' </summary>
    Private Function Deduction(ByVal EmpCalc As Object, ByVal DefaultCalc As String, ByVal Gross As Double) As Double
        ' Nothing or DBNull becomes blank through the concatenation, so such an employee falls
        ' back to the default.
        If Trim(EmpCalc & "") = "" Then EmpCalc = DefaultCalc
        ' With 0 as the automatic amount, a blank or "Automatic" deduction setting gives no
        ' deduction.
        Return ByDefault(EmpCalc & "", 0, Gross)
    End Function

    ''' <summary>
    ''' The state of the state tax subscription, "" without one.
    ''' </summary>
    Private Function TaxState() As String
        ' Returns the first two characters uppercased. Example: a message beginning "xy" gives
        ' "XY".
        If StateMsg Is Nothing OrElse StateMsg = "None" OrElse Len(StateMsg) < 2 Then Return ""
        Return Mid(StateMsg, 1, 2).ToUpper
    End Function

    ''' <summary>
    ''' Net is the gross less the deductions and taxes, plus the advance EIC.
    ''' </summary>
    Private Sub UpdateNet()
        Dim Check As DataRowView = WagesBindingSource.Current
        ' Shared total that is reset on each call, so repeated calculations do not accumulate.
        TotDedAmt = 0
        For Each Column As String In Split("PD1,PD2,PD3,PD4,DD1,DD2,DD3,DD4", ",")
            TotDedAmt += Nz(Check(Column))
        Next
        ' Tips are not part of the net. Example: gross 1000, deductions 50, Fed 100, SS 62,
        ' Medicare 14.5, state 30 and AEIC 0 give 743.5.
        Check("Net") = Cents(Nz(Check("Gross")) - TotDedAmt - Nz(Check("Fed")) - Nz(Check("SS")) - Nz(Check("Medicare")) - Nz(Check("StateTax")) + Nz(Check("AEIC")))
        ' Pushes the new net into the bound label right away.
        lblNet.DataBindings("Text").ReadValue()
    End Sub

    ''' <summary>
    ''' Finds the gross whose net is the one wanted, halving the range of grosses tried, and
    ''' leaves the check calculated with it.
    ''' </summary>
    Friend Sub ReverseCalculate(ByVal WantedNet As Double)
        Dim Check As DataRowView = WagesBindingSource.Current
        ' Brackets the answer first: High starts at twice the wanted net and doubles until its net
        ' reaches the target or High reaches 10,000,000. Low keeps the last gross whose net fell
        ' short. Example: for a wanted net of 500, if the net at 1000 is at least 500, the search
        ' runs between 0 and 1000.
        Dim Low As Double = 0
        Dim High As Double = WantedNet * 2
        Check("Gross") = High
        CheckCalculate(True)
        Do While Nz(Check("Net")) < WantedNet And High < 10000000
            Low = High
            High *= 2
            Check("Gross") = High
            CheckCalculate(True)
        Loop
        ' Bisection keeps the net at Low below the target and the net at High at or above it,
        ' assuming net rises with gross. It stops once the range is under 0.001.
        Do While High - Low > 0.001
            Dim Middle As Double = (Low + High) / 2
            Check("Gross") = Middle
            CheckCalculate(True)
            If Nz(Check("Net")) < WantedNet Then Low = Middle Else High = Middle
        Loop
        ' Rounding High to cents can drop the net below the target, so a cent is added in that
        ' case.
        Check("Gross") = Cents(High)
        CheckCalculate(True)
        If Nz(Check("Net")) < WantedNet Then
            Check("Gross") = Cents(High) + 0.01
            CheckCalculate(True)
        End If
        ' A last normal run shows the calculator's messages for the chosen gross.
        CheckCalculate(False)
    End Sub

    ''' <summary>
    ''' The employee's totals of the check's year up to and including the check.
    ''' </summary>
    Private Function CheckYTD(ByVal Check As DataRowView) As YTDFigures
        Dim ytd As New YTDFigures
        ' The current check may be missing from the selection, for example when it is a new row,
        ' so it is added.
        Dim Rows As New List(Of DataRow)(LordeTraDataSet.Wages.Select("EmpID=" & Check("EmpID") & " And CurYear=" & Year(Check("PayPeriodEnding"))))
        If Not Rows.Contains(Check.Row) Then Rows.Add(Check.Row)
        ' Of the checks with the same period ending, those saved before this one count; a new
        ' check (its key below zero) comes last.
        Dim Order = Function(Row As DataRow) If(Row("RecID") < 0, Long.MaxValue, CLng(Row("RecID")))
        ' A row counts if its period ends earlier, or on the same date with an order no later than
        ' this check's. The check itself therefore always counts. Example: for saved checks with
        ' RecID 7 and 9 on one date, computing 7 includes 7 only. A new check with a key below
        ' zero includes both.
        For Each Row As DataRow In Rows
            If Row("PayPeriodEnding") < Check("PayPeriodEnding") Or (Row("PayPeriodEnding") = Check("PayPeriodEnding") And Order(Row) <= Order(Check.Row)) Then
                ytd.Gross += Nz(Row("Gross"))
                ytd.Fed += Nz(Row("Fed"))
                ytd.SS += Nz(Row("SS"))
                ytd.Medicare += Nz(Row("Medicare"))
                ytd.State += Nz(Row("StateTax"))
                ytd.Tips += Nz(Row("Tips"))
                ytd.AEIC += Nz(Row("AEIC"))
                ytd.PD1 += Nz(Row("PD1"))
                ytd.PD2 += Nz(Row("PD2"))
                ytd.PD3 += Nz(Row("PD3"))
                ytd.PD4 += Nz(Row("PD4"))
                ytd.DD1 += Nz(Row("DD1"))
                ytd.DD2 += Nz(Row("DD2"))
                ytd.DD3 += Nz(Row("DD3"))
                ytd.DD4 += Nz(Row("DD4"))
            End If
        Next
        Return ytd
    End Function

    ''' <summary>
    ''' Nothing, DBNull and non-numeric values all count as 0, so blank columns never stop a sum.
    ''' </summary>
    Private Function Nz(ByVal Value As Object) As Double
        If Value Is Nothing OrElse IsDBNull(Value) OrElse Not IsNumeric(Value) Then Return 0
        Return CDbl(Value)
    End Function

    ''' <summary>
    ''' AwayFromZero rounds 0.005 to 0.01 and -0.005 to -0.01, unlike the default to-even rounding.
    ''' </summary>
    Private Function Cents(ByVal Amount As Double) As Double
        ' Rounded as a decimal: 1.45% of 1290 is 18.705, which a double holds as 18.70499...
        Return Math.Round(CDec(Amount), 2, MidpointRounding.AwayFromZero)
    End Function

End Class
