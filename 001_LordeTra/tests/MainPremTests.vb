Imports System.Reflection

''' <summary>
''' The Plus employee screen as the main window opens it once the subscription check has set
''' isPremium.
''' </summary>
Public Class MainPremTests

    ''' <summary>
    ''' The main window's default instance, which the program's own code refers to.
    ''' </summary>
    Private Shared ReadOnly Property MainWindow() As EzPayroll
        Get
            ' My.Forms makes a new default instance once the previous one is disposed, so each
            ' read gives the window that is current now.
            Return LordeTra.My.MyProject.Forms.EzPayroll
        End Get
    End Property

    Private Function OpenMainPrem() As MainPrem
        ' Set before the window is made, as the subscription check would, so the Plus employee
        ' screen is what it opens.
        isPremium = True
        NewMainWindow()
        MainWindow.Show()
        Pump()
        ' The Plus screen must be the first MDI child, or the cast fails.
        Return CType(MainWindow.MdiChildren(0), MainPrem)
    End Function

    ''' <summary>
    ''' Reads through a new adapter, so assertions see what the database holds rather than the
    ''' screen's copy.
    ''' </summary>
    Private Function SavedEmployees() As LordeTraDataSet.EmployeesDataTable
        Dim Table As New LordeTraDataSet.EmployeesDataTable
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            ta.Fill(Table)
        End Using
        Return Table
    End Function

    ''' <summary>
    ''' Reads the events table back from the database, in the same way as SavedEmployees.
    ''' </summary>
    Private Function SavedEvents() As LordeTraDataSet.EventsDataTable
        Dim Table As New LordeTraDataSet.EventsDataTable
        Using ta As New LordeTraDataSetTableAdapters.EventsTableAdapter
            ta.Fill(Table)
        End Using
        Return Table
    End Function

    ''' <summary>
    ''' Answers Mono's file dialog by typing the name into its file name box and pressing Save/Open.
    ''' </summary>
    Private Sub AnswerFileDialog(ByVal Dialog As FileDialog, ByVal FileName As String)
        ' Reads a private instance field of the dialog by name through reflection.
        Dim Part = Function(Name As String) GetType(FileDialog).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
        ' Part("form") is evaluated inside the predicate, so the dialog's form is looked up when a
        ' form is shown, not when the answer is registered.
        WhenShown(Function(f) f Is Part("form"), Sub(f)
                                                     CType(Part("fileNameComboBox"), ComboBox).Text = FileName
                                                     CType(Part("openSaveButton"), Button).PerformClick()
                                                 End Sub)
    End Sub

    <Fact>
    Public Sub NewEmployeeWithPayrollSettingsAndAnEvent()
        UseFreshDatabase()
        Using Watch As New ErrorWatch
            Dim Screen As MainPrem = OpenMainPrem()
            WhenShown(Function(f) TypeOf f Is EmployeeDetail, Sub(f)
                                                                 Dim d = CType(f, EmployeeDetail)
                                                                 d.SSNTextBox.Text = "123-45-6789"
                                                                 d.FirstNameTextBox.Text = "John"
                                                                 d.MITextBox.Text = "Q"
                                                                 ' The last name is typed in lower case, and the
                                                                 ' stored FormattedName shows it capitalized.
                                                                 d.LastNameTextBox.Text = "public"
                                                                 d.OK_Button.PerformClick()
                                                             End Sub)
            Screen.btnNewEmp.PerformClick()
            Pump()
            Dim Saved = SavedEmployees()
            Assert.Equal(1, Saved.Count)
            Assert.Equal("John Q Public", Saved(0).FormattedName)
            ' A new employee is stored with the status Active.
            Assert.Equal("Active", Saved(0).Status)
            ' The screen's list holds the new employee as well as the database.
            Assert.Equal(1, Screen.EmployeesBindingSource.Count)

            ' Salaried is refused with Daily, the new employee's pay period; Weekly is taken.
            Dim Refused As Boolean
            WhenShown(Function(f) TypeOf f Is PayrollDetail, Sub(f)
                                                                Dim d = CType(f, PayrollDetail)
                                                                ' Salaried with the default Daily period must be
                                                                ' refused on the first OK.
                                                                d.cboPaytype.SelectedItem = "Salaried"
                                                                d.RateTextBox.Text = "52000"
                                                                d.OK_Button.PerformClick()
                                                                ' A refusal leaves the dialog visible with the
                                                                ' tooltip's Tag naming the pay period box. Weekly is
                                                                ' then chosen and OK pressed again inside the same
                                                                ' handler.
                                                                Refused = d.Visible AndAlso d.ToolTip1.Tag = d.cboPayperiod.Name
                                                                d.cboPayperiod.SelectedItem = "Weekly"
                                                                d.D1VisibleCheckBox.Checked = True
                                                                d.D1CalcTextBox.Text = "5%"
                                                                d.OK_Button.PerformClick()
                                                            End Sub)
            Screen.btnEmpSettings.PerformClick()
            Pump()
            Assert.True(Refused)
            Saved = SavedEmployees()
            Assert.Equal("Weekly", Saved(0).PayPeriod)
            Assert.Equal(52000D, Saved(0).Rate)
            ' The deduction rule is stored as typed, with its % sign.
            Assert.Equal("5%", Saved(0).D1Calc)

            WhenShown(Function(f) TypeOf f Is FormEvents, Sub(f)
                                                             Dim d = CType(f, FormEvents)
                                                             ' The event is dated a week ahead.
                                                             d.EventDateTimePicker.Value = Today.AddDays(7)
                                                             d.EventDescTextBox.Text = "Review"
                                                             d.OK_Button.PerformClick()
                                                         End Sub)
            Screen.AddAnEventMenu.PerformClick()
            Pump()
            Assert.Equal(1, SavedEvents.Count)
            ' The event is tied to the employee through EmpID, which equals the employee's RecID.
            Assert.Equal(Saved(0).RecID, SavedEvents(0).EmpID)
            Assert.Equal(1, Screen.ListViewEvents.Items.Count)
            Assert.Equal("Review", Screen.ListViewEvents.Items(0).SubItems(1).Text)
            ' Events are grouped under the employee's formatted name, with the description in the
            ' second column.
            Assert.Equal("John Q Public", Screen.ListViewEvents.Items(0).Group.Header)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' The SSN must be new to the whole database, also when its owner is a former employee the
    ''' screen does not list.
    ''' </summary>
    <Fact>
    Public Sub EmployeeDetailRefusesTheSSNOfAFormerEmployee()
        UseFreshDatabase()
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            Dim Table As New LordeTraDataSet.EmployeesDataTable
            Dim Former = Table.NewEmployeesRow
            Former.SSN = "123-45-6789"
            Former.FormattedName = "Ann  Lee"
            Former.Status = "Resigned"
            Table.AddEmployeesRow(Former)
            ' The former employee is written straight through the adapter, so the screen, which
            ' does not list it, has no part in storing it.
            ta.Update(Table)
        End Using
        Using Watch As New ErrorWatch
            Dim Screen As MainPrem = OpenMainPrem()
            Dim Refused As Boolean
            WhenShown(Function(f) TypeOf f Is EmployeeDetail, Sub(f)
                                                                 Dim d = CType(f, EmployeeDetail)
                                                                 d.SSNTextBox.Text = "123-45-6789"
                                                                 d.FirstNameTextBox.Text = "Bob"
                                                                 d.LastNameTextBox.Text = "Ray"
                                                                 d.OK_Button.PerformClick()
                                                                 ' Refused means the dialog is still open after OK
                                                                 ' and the tooltip points at the SSN box. Cancel then
                                                                 ' closes it.
                                                                 Refused = d.Visible AndAlso d.ToolTip1.Tag = d.SSNTextBox.Name
                                                                 d.Cancel_Button.PerformClick()
                                                             End Sub)
            Screen.btnNewEmp.PerformClick()
            Pump()
            Assert.True(Refused)
            ' Only the former employee is stored, and the screen lists nobody.
            Assert.Equal(1, SavedEmployees.Count)
            Assert.Equal(0, Screen.EmployeesBindingSource.Count)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' Restore puts back what Backup wrote and nothing else, with the events and wages pointing at
    ''' the employees' new record numbers.
    ''' </summary>
    <Fact>
    Public Sub BackupThenRestoreGivesBackEmployeesWagesAndEvents()
        UseFreshDatabase()
        Dim Data As New LordeTraDataSet
        Dim Emp = Data.Employees.NewEmployeesRow
        Emp.SSN = "987-65-4321" : Emp.FormattedName = "Eve  Stone" : Emp.Status = "Active"
        Emp.FirstName = "Eve" : Emp.MI = "" : Emp.LastName = "Stone"
        Emp.PayType = "Salaried" : Emp.Rate = 52000D : Emp.PayPeriod = "Weekly" : Emp.FilingStatus = "Single"
        Data.Employees.AddEmployeesRow(Emp)
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            ta.Update(Data.Employees)
            ta.Fill(Data.Employees)
        End Using
        ' The database assigns RecID on Update. The Fill after it reads the value back, and the
        ' wage and event rows are tied to that value.
        Dim EmpID As Integer = Data.Employees(0).RecID
        Dim Wage = Data.Wages.NewWagesRow
        ' Every numeric wage column is set to 0, so none of them is stored as DBNull.
        For Each Column As String In Split("Tips,Fed,StateTax,SS,Medicare,AEIC,Hours,OvertimeHours,DD1,DD2,DD3,DD4,PD1,PD2,PD3,PD4,Net,FedTaxable,SSMedTaxable,StateTaxable", ",")
            Wage(Column) = 0
        Next
        Wage.EmpID = EmpID : Wage.CheckNo = "1001" : Wage.Gross = 500D
        Wage.PayPeriodEnding = Today : Wage.CheckDate = Today : Wage.CurYear = Today.Year
        Data.Wages.AddWagesRow(Wage)
        Dim Ev = Data.Events.NewEventsRow
        Ev.EmpID = EmpID : Ev.EventDate = Today.AddDays(3) : Ev.EventDesc = "Review" : Ev.AutoDelete = False
        Data.Events.AddEventsRow(Ev)
        Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
            ta.Update(Data.Wages)
        End Using
        Using ta As New LordeTraDataSetTableAdapters.EventsTableAdapter
            ta.Update(Data.Events)
        End Using
        ' A unique name in the temp folder keeps runs apart. The file is deleted at the end of the
        ' test.
        Dim BackupFile As String = Path.Combine(Path.GetTempPath(), "LordeTraBackup" & Guid.NewGuid.ToString("N") & ".xml")
        Using Watch As New ErrorWatch
            Dim Screen As MainPrem = OpenMainPrem()
            ' Both answers are registered before the menu click: first the save dialog, then the
            ' confirmation titled Database Backup.
            AnswerFileDialog(MainWindow.SaveFileDialog1, BackupFile)
            WhenShown(Function(f) f.Text = "Database Backup", Sub(f) f.DialogResult = DialogResult.OK)
            MainWindow.BackupDatabaseMenu.PerformClick()
            Pump()
            Assert.True(File.Exists(BackupFile))

            ' A check written in the paychecks screen after the backup is not in it.
            MainWindow.btnPayChecks.PerformClick()
            Pump()
            Dim Checks = MainWindow.MdiChildren.OfType(Of PayChecksPrem).Single()
            ' New, Calculate, a check number and Save together write check 1002, so the list holds
            ' two checks.
            Checks.btnNew.PerformClick()
            Checks.btnCalculate.PerformClick()
            Checks.TextBoxCheckNo.Text = "1002"
            Checks.btnSave.PerformClick()
            Assert.Equal(2, Checks.ListViewAll.Items.Count)
            Checks.Close()
            Pump()

            AnswerFileDialog(Screen.OpenFileDialog1, BackupFile)
            ' The Database Restore answer is registered only when the confirmation is answered, so
            ' it waits for the dialog that follows.
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f)
                                                                 WhenShown(Function(g) g.Text = "Database Restore", Sub(g) g.DialogResult = DialogResult.OK)
                                                                 f.DialogResult = DialogResult.Yes
                                                             End Sub)
            MainWindow.RestoreDatabaseMenu.PerformClick()
            Pump()
            Dim Employees = SavedEmployees()
            Assert.Equal(1, Employees.Count)
            Assert.Equal("987-65-4321", Employees(0).SSN)
            ' Restore inserts the employee anew, so it gets a new RecID. The wage and the event
            ' must follow that new number.
            Assert.NotEqual(EmpID, Employees(0).RecID)
            Dim Wages As New LordeTraDataSet.WagesDataTable
            Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
                ta.Fill(Wages)
            End Using
            Assert.Equal(1, Wages.Count)
            Assert.Equal("1001", Wages(0).CheckNo)
            Assert.Equal(Employees(0).RecID, Wages(0).EmpID)
            Assert.Equal(1, SavedEvents.Count)
            Assert.Equal(Employees(0).RecID, SavedEvents(0).EmpID)
            Assert.Equal("Review", SavedEvents(0).EventDesc)
            ' The screen's events list is refilled after the restore, each item tagged with the
            ' event's RecID.
            Assert.Equal(SavedEvents(0).RecID, Screen.ListViewEvents.Items(0).Tag)
            MainWindow.btnPayChecks.PerformClick()
            Pump()
            Checks = MainWindow.MdiChildren.OfType(Of PayChecksPrem).Single()
            ' Only check 1001 remains. Check 1002, written after the backup, is gone.
            Assert.Equal("1001", Checks.ListViewAll.Items.Cast(Of ListViewItem).Single().Text)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
        File.Delete(BackupFile)
    End Sub

End Class
