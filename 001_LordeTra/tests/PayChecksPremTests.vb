''' <summary>
''' The paychecks screen as the main window opens it: a check worked out through LocalCalculator
''' and the shipped tax tables, saved and totalled; the defaults' fixed and percent rules, the
''' Social Security cap, the reverse calculator, the duration and the purge of a year.
''' </summary>
Public Class PayChecksPremTests
    Private MainWindow As EzPayroll

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts here on an empty database,
    ''' as premium, with no state subscription, automatic calculations and the 4.2% and 1.45% rates
    ''' that the expected SS and Medicare amounts below are worked from.
    ''' </summary>
    Public Sub New()
        UseFreshDatabase()
        isPremium = True
        StateMsg = "None"
        With Global.LordeTra.My.Settings
            .FedCalculation = "Automatic" : .StateCalculation = "Automatic"
            .SSCalculation = "Automatic" : .MediCalculation = "Automatic"
            .EmployeeSS = 4.2 : .Medicare = 1.45
        End With
    End Sub

    ''' <summary>
    ''' Puts text in a bound box as if the user had typed it and left: Modified marks it changed,
    ''' and WriteValue pushes the text through each binding into the current row at once. Box must
    ''' be a TextBox or the cast throws.
    ''' </summary>
    Private Sub Enter(ByVal Box As Control, ByVal Text As String)
        Box.Text = Text
        CType(Box, TextBox).Modified = True
        For Each b As Binding In Box.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' A weekly, single, hourly employee with one allowance and one state exemption.
    ''' </summary>
    Private Function AddEmployee(ByVal Rate As Decimal, Optional ByVal SSN As String = "123-45-6789", Optional ByVal Name As String = "John Q Public") As Integer
        Dim Table As New LordeTraDataSet.EmployeesDataTable
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            Dim Emp = Table.NewEmployeesRow()
            ' Split on spaces must give exactly three parts (first name, middle initial, last
            ' name); a name with fewer parts throws an index error.
            Dim Names() As String = Split(Name)
            Emp.SSN = SSN : Emp.FirstName = Names(0) : Emp.MI = Names(1) : Emp.LastName = Names(2)
            Emp.FormattedName = Name : Emp.Status = "Active"
            Emp.PayPeriod = "Weekly" : Emp.FilingStatus = "Single" : Emp.PayType = "Hourly"
            Emp.Rate = Rate : Emp.OvertimeRate = Rate * 1.5D
            Emp.Allowances = 1 : Emp.AdditionalAllowances = 0 : Emp.StateExemptions = 1
            Emp.HeadOfHousehold = False : Emp.AEIC = False : Emp.BothSpousesFilingCert = False
            Emp.D1Visible = False : Emp.D2Visible = False : Emp.D3Visible = False : Emp.D4Visible = False
            Emp.P1Visible = False : Emp.P2Visible = False : Emp.P3Visible = False : Emp.P4Visible = False
            Table.AddEmployeesRow(Emp)
            ta.Update(Table)
            ' Update writes the row, then Fill reloads the table so the record number the database
            ' assigned can be read back.
            ta.Fill(Table)
        End Using
        ' Found by SSN, so two employees given the same SSN would both get the first one's number.
        Return Table.First(Function(r) r.SSN = SSN).RecID
    End Function

    Private Sub AddCheck(ByVal EmpID As Integer, ByVal Ending As Date, ByVal Gross As Decimal)
        Dim Table As New LordeTraDataSet.WagesDataTable
        Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
            Dim Check = Table.NewWagesRow()
            Check.EmpID = EmpID : Check.CheckNo = "900" : Check.PayPeriodEnding = Ending : Check.CheckDate = Ending
            ' Each amount and hour column is set to zero so the row holds no DBNull; the exit test
            ' puts a null back on purpose to cover that case.
            For Each Column As String In Split("Tips,Fed,StateTax,SS,Medicare,AEIC,Hours,OvertimeHours,DD1,DD2,DD3,DD4,PD1,PD2,PD3,PD4", ",")
                Check(Column) = 0
            Next
            ' With nothing withheld, net equals gross and all three taxable bases equal it too, so
            ' totals built from these rows come from the gross alone.
            Check.CurYear = Ending.Year : Check.Gross = Gross : Check.Net = Gross
            Check.FedTaxable = Gross : Check.SSMedTaxable = Gross : Check.StateTaxable = Gross
            Table.AddWagesRow(Check)
            ta.Update(Table)
        End Using
    End Sub

    Private Function SavedChecks() As LordeTraDataSet.WagesDataTable
        ' Reads the database afresh on each call, so counts reflect what was really saved or
        ' deleted rather than the screen's own binding.
        Dim Table As New LordeTraDataSet.WagesDataTable
        Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
            ta.Fill(Table)
        End Using
        Return Table
    End Function

    Private Function OpenPayChecks() As PayChecksPrem
        MainWindow = New EzPayroll
        MainWindow.Show()
        ' Pump lets the shown window finish loading before its button is clicked, and again lets
        ' the paychecks child open; Single throws unless exactly one such child is open.
        Pump()
        MainWindow.btnPayChecks.PerformClick()
        Pump()
        Return MainWindow.MdiChildren.OfType(Of PayChecksPrem).Single()
    End Function

    ''' <summary>
    ''' Picks Year in the next years dialog and presses OK.
    ''' </summary>
    Private Sub AnswerYear(ByVal Year As Integer)
        ' The handler is set up before the caller clicks, because the click opens the dialog and
        ' waits on it. A year not in the list makes FindStringExact give -1, so nothing is
        ' selected.
        WhenShown(Function(f) TypeOf f Is DialogYears, Sub(f)
                                                          Dim Years = CType(f, DialogYears)
                                                          Years.ListBoxYears.SelectedIndex = Years.ListBoxYears.FindStringExact(CStr(Year))
                                                          Years.OK_Button.PerformClick()
                                                      End Sub)
    End Sub

    Private Function Amount(ByVal Screen As PayChecksPrem, ByVal Column As String) As Decimal
        ' Reads the current row of the binding, not the text boxes, so it shows what the
        ' calculation stored; a DBNull column makes CDec throw.
        Return CDec(Screen.WagesBindingSource.Current(Column))
    End Function

    <Fact>
    Public Sub NewCheckIsCalculatedSavedAndTotalled()
        AddEmployee(15D)
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            Screen.btnNew.PerformClick()
            Assert.True(Screen.grpCheck.Enabled)
            Enter(Screen.HoursTextBox, "40")
            Screen.btnCalculate.PerformClick()
            ' 600 less one weekly allowance (67.31) is 532.69: 14.70 + 15% of (532.69 - 198) = 64.90.
            Assert.Equal(600D, Amount(Screen, "Gross"))
            Assert.Equal(64.9D, Amount(Screen, "Fed"))
            ' 4.2% of 600 is 25.20 and 1.45% of 600 is 8.70; with no state subscription StateTax
            ' stays 0 and the label asks for one, so Net is 600 - 64.90 - 25.20 - 8.70 = 501.20.
            Assert.Equal(25.2D, Amount(Screen, "SS"))
            Assert.Equal(8.7D, Amount(Screen, "Medicare"))
            Assert.Equal(0D, Amount(Screen, "StateTax"))
            Assert.Contains("subscription", Screen.lblStateTaxMsg.Text)
            Assert.Equal(501.2D, Amount(Screen, "Net"))
            ' Virginia: 52 x 600 - 3000 - 930 = 27270; 720 + 5.75% of 10270 = 1311 a year.
            StateMsg = "VA until 12/31"
            ' The state message turns state tax on for the next calculation: 1311 / 52 is 25.21,
            ' which takes Net from 501.20 to 475.99.
            Screen.btnCalculate.PerformClick()
            Assert.Equal(25.21D, Amount(Screen, "StateTax"))
            Assert.Equal(475.99D, Amount(Screen, "Net"))
            ' StateMsg is shared, so it goes back to "None" before anything else reads it.
            StateMsg = "None"
            Assert.True(Screen.btnSave.Enabled)

            ' The first Save has no check number, and the count shows nothing reached the
            ' database.
            Screen.btnSave.PerformClick()
            Assert.Equal(0, SavedChecks.Count)
            Enter(Screen.TextBoxCheckNo, "1001")
            Screen.btnSave.PerformClick()
            Pump()
            Dim Saved = SavedChecks()
            Assert.Equal(1, Saved.Count)
            Assert.Equal(475.99D, Saved(0).Net)
            Assert.Equal(CShort(Today.Year), Saved(0).CurYear)
            Assert.False(Screen.grpCheck.Enabled)
            Assert.Equal(1, Screen.ListViewAll.Items.Count)
            ' One saved check disables the group and feeds the list, the quarter totals and both
            ' gross labels with the same 600.
            Assert.Equal(600.0, curQtrTotals.Gross)
            Assert.Equal(FormatCurrency(600), Screen.lblYTDGross.Text)
            Assert.Equal(FormatCurrency(600), Screen.lblGrossWages.Text)

            ' The Yes answer is arranged before Delete asks for confirmation.
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f) f.DialogResult = DialogResult.Yes)
            Screen.btnDelete.PerformClick()
            Pump()
            Assert.Equal(0, SavedChecks.Count)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' The chooser shows the employee chosen; two checks on dates picked keep those dates, each
    ''' check's year-to-date stops at itself, and Medicare rounds half a cent up.
    ''' </summary>
    <Fact>
    Public Sub ChosenEmployeePickedDatesAndEachChecksYearToDate()
        AddEmployee(10D, "987-65-4321", "Zed A Young")
        AddEmployee(32.25D)
        ' Both dates differ from today and from each other, so a saved date can only match if the
        ' picked value was kept.
        Dim Ending As Date = DateSerial(Today.Year, 1, 2), Paid As Date = DateSerial(Today.Year, 1, 5)
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            ' Counting down from 1 makes each pick a real change of selection and leaves index 0
            ' chosen; the 1290 below only holds if that is the employee paid 32.25 (40 x 32.25).
            For i = 1 To 0 Step -1
                Screen.ComboBox1.SelectedIndex = i
                Assert.Equal(Screen.ComboBox1.GetItemText(Screen.ComboBox1.Items(i)), Screen.EmployeesBindingSource.Current("FormattedName"))
            Next
            For Each CheckNo In {"2001", "2002"}
                Screen.btnNew.PerformClick()
                Screen.PayPeriodPicker.Value = Ending
                Screen.CheckDatePicker.Value = Paid
                ' Typed, not yet handed on.
                Screen.HoursTextBox.Text = "40"
                Screen.HoursTextBox.Modified = True
                ' Calculate has to read the hours from the box itself, since unlike Enter nothing
                ' has pushed them into the row.
                Screen.btnCalculate.PerformClick()
                ' 1.45% of 1290 is 18.705.
                Assert.Equal(18.71D, Amount(Screen, "Medicare"))
                Screen.TextBoxCheckNo.Text = CheckNo
                Screen.btnSave.PerformClick()
                Pump()
            Next
            Assert.All(SavedChecks, Sub(c)
                                        Assert.Equal(Ending, c.PayPeriodEnding)
                                        Assert.Equal(Paid, c.CheckDate)
                                    End Sub)
            ' The first of the two checks must show its own 1290 to date, not 2580 with the later
            ' check counted.
            Screen.WagesBindingSource.Position = Screen.WagesBindingSource.Find("CheckNo", "2001")
            Dim YtdGross As String = ""
            WhenShown(Function(f) TypeOf f Is FormCheckPrint, Sub(f)
                                                                  YtdGross = CType(f, FormCheckPrint).lblYTDGrossAmt.Text
                                                                  ' Closing the print form after reading the label
                                                                  ' lets the click return.
                                                                  f.Close()
                                                              End Sub)
            Screen.btnPrintCheck.PerformClick()
            Assert.Equal("1,290.00", YtdGross)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' The chooser shows the name beside the screen's buttons; after a change of employee or of
    ''' duration to a shorter list the panel shows a check of that list, or none.
    ''' </summary>
    <Fact>
    Public Sub ChooserIsShownAndAShorterListShowsOneOfItsChecks()
        Dim Anna = AddEmployee(10D, "111-11-1111", "Anna B Adams")
        Dim Bob = AddEmployee(10D, "222-22-2222", "Bob C Brown")
        Dim Carol = AddEmployee(10D, "333-33-3333", "Carol D Clark")
        AddEmployee(10D, "444-44-4444", "Dan E Dill")
        For Each EmpID In {Anna, Anna, Carol, Bob, Bob, Bob, Bob}
            ' The count is taken before each insert, so the months run 3, 6, 9, 12, 3, 6, 9: the
            ' first employee gets March and June, the third September, the second December, March,
            ' June and September, and the fourth none.
            AddCheck(EmpID, DateSerial(Today.Year, 3 * (SavedChecks.Count Mod 4 + 1), 1), 100D)
        Next
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            Dim Wages As BindingSource = Screen.WagesBindingSource
            Assert.Equal("Anna B Adams", Screen.ComboBox1.Text)
            ' The chooser must start at or past the toolstrip's right edge, not under it.
            Assert.True(Screen.ComboBox1.Left >= Screen.WagesToolStrip.Right)
            ' Bob's last check, then Carol with one check.
            Screen.ComboBox1.SelectedIndex = 1
            Wages.MoveLast()
            Screen.ComboBox1.SelectedIndex = 2
            Assert.Equal("Carol D Clark", Screen.ComboBox1.Text)
            ' After leaving another employee's last check, the current row must belong to the
            ' newly chosen employee.
            Assert.Equal(Carol, Wages.Current("EmpID"))
            ' Bob's December check, then the 3rd Quarter; a row click and Delete there.
            Screen.ComboBox1.SelectedIndex = 1
            Wages.MoveLast()
            WhenShown(Function(f) TypeOf f Is DialogDuration, Sub(f)
                                                                 CType(f, DialogDuration).rdio3rdQTR.Checked = True
                                                                 CType(f, DialogDuration).OK_Button.PerformClick()
                                                             End Sub)
            Screen.btnDuration.PerformClick()
            ' Of the second employee's checks only the September one is in the 3rd quarter.
            Assert.Equal(9, CDate(Wages.Current("PayPeriodEnding")).Month)
            Screen.WagesDataGridView.CurrentCell = Screen.WagesDataGridView.Rows(0).Cells(0)
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f) f.DialogResult = DialogResult.Yes)
            Screen.btnDelete.PerformClick()
            Pump()
            Assert.Equal(6, SavedChecks.Count)
            ' Dan, with none: empty boxes; New and Cancel, Delete, then Close.
            Screen.ComboBox1.SelectedIndex = 3
            ' The fourth employee has no checks, so there is no current row and the boxes are
            ' empty; New, Cancel and Delete must then pass without a report.
            Assert.Null(Wages.Current)
            Assert.Equal("", Screen.TextBoxCheckNo.Text)
            Screen.btnNew.PerformClick()
            Screen.btnCancel.PerformClick()
            Screen.btnDelete.PerformClick()
            Screen.btnClose.PerformClick()
            Pump()
            Assert.True(Screen.IsDisposed)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    <Fact>
    Public Sub FixedAndPercentDefaultsTheSSCapAndTheReverseCalculator()
        Dim EmpID = AddEmployee(10D)
        ' This earlier check sets the year-to-date the Social Security cap is measured against.
        AddCheck(EmpID, DateSerial(Today.Year, 1, 1), 101800D)
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            Screen.btnNew.PerformClick()
            Enter(Screen.HoursTextBox, "40")
            ' A plain number is withheld as a fixed amount; "10%" below is a percent of gross, 10%
            ' of 400 = 40.
            Global.LordeTra.My.Settings.FedCalculation = "50"
            Screen.btnCalculate.PerformClick()
            Assert.Equal(50D, Amount(Screen, "Fed"))
            ' Only 200 of the 400 is under the 102000 cap.
            Assert.Equal(8.4D, Amount(Screen, "SS"))
            ' Medicare has no cap here: 1.45% of the full 400 is 5.80.
            Assert.Equal(5.8D, Amount(Screen, "Medicare"))
            Global.LordeTra.My.Settings.FedCalculation = "10%"
            Screen.CheckCalculate(False)
            Assert.Equal(40D, Amount(Screen, "Fed"))

            Global.LordeTra.My.Settings.FedCalculation = "Automatic"
            ' Works from a net of 300 back to a gross of 339.09: Fed 14.70 + 15% of (339.09 -
            ' 67.31 - 198) = 25.77, SS 4.2% of the 200 left under the cap = 8.40, Medicare 4.92,
            ' and 339.09 - 39.09 = 300.
            Screen.ReverseCalculate(300)
            Assert.Equal(339.09D, Amount(Screen, "Gross"))
            Assert.Equal(300D, Amount(Screen, "Net"))
            ' The hours give another gross; the reverse calculator's stays through Calculate and Save.
            Screen.btnCalculate.PerformClick()
            Enter(Screen.TextBoxCheckNo, "1002")
            Screen.btnSave.PerformClick()
            Dim Saved = SavedChecks().First(Function(c) c.CheckNo = "1002")
            Assert.Equal(339.09D, Saved.Gross)
            Assert.Equal(300D, Saved.Net)
            Screen.btnNew.PerformClick()
            Screen.btnCancel.PerformClick()
            ' New then Cancel adds nothing, leaving the two saved checks.
            Assert.Equal(2, SavedChecks.Count)
            Assert.Empty(Watch.Reports)
        End Using
        ' My.Settings is shared by every test, so the fixed and percent values must not outlive
        ' this one.
        Global.LordeTra.My.Settings.FedCalculation = "Automatic"
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' File > Exit closes the program while the paychecks screen shows a check with an empty
    ''' column, the cursor in that column's box.
    ''' </summary>
    <Fact>
    Public Sub ExitClosesOverACheckWithAnEmptyColumn()
        Dim EmpID = AddEmployee(10D)
        AddCheck(EmpID, DateSerial(Today.Year, 1, 1), 400D)
        Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
            Dim Table = SavedChecks()
            ' Hours is made DBNull in the database so the screen opens on a row with an empty
            ' column.
            Table(0)("Hours") = DBNull.Value
            ta.Update(Table)
        End Using
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            ' With the cursor in the box bound to that column, closing has the box give up focus
            ' while its value is null; the program must still close without a report.
            Screen.HoursTextBox.Focus()
            MainWindow.ExitMenu.PerformClick()
            Pump()
            Assert.True(MainWindow.IsDisposed)
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

    <Fact>
    Public Sub DurationIsChosenAndAYearIsPurged()
        Dim EmpID = AddEmployee(10D)
        AddCheck(EmpID, DateSerial(Today.Year - 1, 3, 31), 6700D)
        AddCheck(EmpID, DateSerial(Today.Year - 1, 6, 30), 500D)
        AddCheck(EmpID, DateSerial(Today.Year, 1, 1), 400D)
        Using Watch As New ErrorWatch
            Dim Screen = OpenPayChecks()
            ' Year left checked comes back as "Year".
            WhenShown(Function(f) TypeOf f Is DialogDuration, Sub(f) CType(f, DialogDuration).OK_Button.PerformClick())
            Screen.btnDuration.PerformClick()
            Assert.Equal("Year", Screen.btnDuration.Text)
            ' A year of checks leaves btn941 disabled; choosing a quarter enables it.
            Assert.False(Screen.btn941.Enabled)
            WhenShown(Function(f) TypeOf f Is DialogDuration, Sub(f)
                                                                 CType(f, DialogDuration).rdio1stQTR.Checked = True
                                                                 CType(f, DialogDuration).OK_Button.PerformClick()
                                                             End Sub)
            Screen.btnDuration.PerformClick()
            Assert.Equal("1st Quarter", Screen.btnDuration.Text)
            Assert.True(Screen.btn941.Enabled)
            ' Only this year's January check is in the 1st quarter.
            Assert.Equal(1, Screen.WagesBindingSource.Count)

            ' Last year's 2nd quarter: 6700 before it and 500 in it, so 200 is over the 7000 SUTA cap.
            AnswerYear(Today.Year - 1)
            Screen.btnYear.PerformClick()
            WhenShown(Function(f) TypeOf f Is DialogDuration, Sub(f)
                                                                 CType(f, DialogDuration).rdio2ndQTR.Checked = True
                                                                 CType(f, DialogDuration).OK_Button.PerformClick()
                                                             End Sub)
            Screen.btnDuration.PerformClick()
            ' 6700 + 500 - 7000 = 200 over the cap; the other 300 of the quarter's 500 is taxable.
            Assert.Equal(FormatCurrency(200), Screen.lblInExcessOfSutaCap.Text)
            Assert.Equal(FormatCurrency(300), Screen.lblTaxableWages.Text)

            ' Both answers are set before Purge: the years dialog picks last year, then the
            ' confirmation gets Yes.
            AnswerYear(Today.Year - 1)
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f) f.DialogResult = DialogResult.Yes)
            Screen.btnPurge.PerformClick()
            Pump()
            Dim Saved = SavedChecks()
            ' Both of last year's checks are gone, leaving only this year's.
            Assert.Equal(1, Saved.Count)
            Assert.Equal(CShort(Today.Year), Saved(0).CurYear)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub
End Class
