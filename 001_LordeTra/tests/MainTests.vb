''' <summary>
''' Drives the standard employee screen through New, Modify, Cancel, Save, Delete and Print, and
''' checks each result against a fresh read of the Employees table. OpenMain sets isPremium False
''' and opens a new main window, and the screen is taken as its first MDI child. Each test calls
''' UseFreshDatabase unless it passes False to OpenMain to keep what an earlier window saved. Boxes
''' are filled either through Enter, which pushes the text into the bound row at once, or by setting
''' Text only and letting Save collect it, as AddEmployee does. Confirmation prompts are answered
''' through WhenShown, registered before the click that raises them, and every test asserts that its
''' ErrorWatch gathered no reports.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' Types into a bound control and hands the value on to the row, as leaving the field does.
    ''' </summary>
    Private Sub Enter(ByVal Box As Control, ByVal Text As String)
        ' Setting Text alone leaves the row as it was until the field is left. WriteValue on each
        ' binding pushes the text into the row now.
        Box.Text = Text
        For Each b As Binding In Box.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Function OpenMain(Optional ByVal FreshDatabase As Boolean = True) As EzPayroll
        If FreshDatabase Then UseFreshDatabase()
        ' With isPremium False, the main window opens the standard employee screen rather than the
        ' Plus one.
        isPremium = False
        Dim MainWindow As EzPayroll = NewMainWindow()
        MainWindow.Show()
        Pump()
        Return MainWindow
    End Function

    Private Function SavedEmployees() As LordeTraDataSet.EmployeesDataTable
        Dim Table As New LordeTraDataSet.EmployeesDataTable
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            ta.Fill(Table)
        End Using
        Return Table
    End Function

    <Fact>
    Public Sub NewEmployeeIsSavedAndListedThenDeleted()
        Dim MainWindow As EzPayroll = OpenMain()
        Using Watch As New ErrorWatch
            Dim Screen As Main = CType(MainWindow.MdiChildren(0), Main)
            Screen.NewToolStripButton.PerformClick()
            ' While a record is being edited the main tool strip is disabled, and Save turns it
            ' back on.
            Assert.False(MainWindow.ToolStrip.Enabled)
            Enter(Screen.SSNTextBox, "123-45-6789")
            Enter(Screen.FirstNameTextBox, "john")
            Enter(Screen.MITextBox, "Q")
            Enter(Screen.LastNameTextBox, "public")
            ' The rates show as currency once entered, as leaving the field does.
            Screen.EmployeesBindingSource.Current("Rate") = 12.5
            Screen.EmployeesBindingSource.Current("OvertimeRate") = 18.75
            ' ReadValue copies the row's value into the box, the opposite direction from Enter.
            Screen.RateTextBox.DataBindings(0).ReadValue()
            Screen.OvertimeRateTextBox.DataBindings(0).ReadValue()
            Screen.SaveToolStripButton.PerformClick()
            Pump()
            Dim Saved = SavedEmployees()
            Assert.Equal(1, Saved.Count)
            Assert.Equal("123-45-6789", Saved(0).SSN)
            Assert.Equal(12.5D, Saved(0).Rate)
            Assert.Equal("Active", Saved(0).Status)
            ' No pay period was chosen, so the default Daily is stored.
            Assert.Equal("Daily", Saved(0).PayPeriod)
            Assert.True(MainWindow.ToolStrip.Enabled)
            ' The first column's header counts current employees and uses the singular for one.
            Assert.Equal("1 Current Employee", Screen.EmployeesDataGridView.Columns(0).HeaderText)

            ' Registered before Delete, so the confirmation is answered Yes when it appears.
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f) CType(f, Form).DialogResult = DialogResult.Yes)
            Screen.BindingNavigatorDeleteEmployee.PerformClick()
            Pump()
            Assert.Equal(0, SavedEmployees.Count)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyLastNameAndABadSSN()
        Dim MainWindow As EzPayroll = OpenMain()
        Using Watch As New ErrorWatch
            Dim Screen As Main = CType(MainWindow.MdiChildren(0), Main)
            Screen.NewToolStripButton.PerformClick()
            Enter(Screen.SSNTextBox, "12")
            Enter(Screen.FirstNameTextBox, "Ann")
            Screen.EmployeesBindingSource.Current("Rate") = 10
            Screen.EmployeesBindingSource.Current("OvertimeRate") = 15
            Screen.RateTextBox.DataBindings(0).ReadValue()
            Screen.OvertimeRateTextBox.DataBindings(0).ReadValue()
            Screen.SaveToolStripButton.PerformClick()
            ' The two-digit SSN is refused first, and the tooltip's Tag names the box the warning
            ' points at.
            Assert.Equal(Screen.SSNTextBox.Name, Screen.ToolTip1.Tag)
            Enter(Screen.SSNTextBox, "123-45-6789")
            Screen.SaveToolStripButton.PerformClick()
            ' With the SSN corrected, the empty last name is the next refusal, and nothing has
            ' been saved.
            Assert.Equal(Screen.LastNameTextBox.Name, Screen.ToolTip1.Tag)
            Assert.Equal(0, SavedEmployees.Count)
            ' Cancel drops the new row and leaves editing.
            Screen.BindingNavigatorCancel.PerformClick()
            Assert.True(MainWindow.ToolStrip.Enabled)
            Assert.Equal(0, Screen.EmployeesBindingSource.Count)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    <Fact>
    Public Sub PrintWritesTheScreenToThePrinter()
        Dim Printed As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The number of files already there is counted first, so an older file cannot pass the
        ' test.
        Dim Before As Integer = If(Directory.Exists(Printed), Directory.GetFiles(Printed).Length, 0)
        Dim MainWindow As EzPayroll = OpenMain()
        ' As maximized with its frame, the window reaches past the screen's edges.
        MainWindow.Bounds = Drawing.Rectangle.Inflate(Screen.FromControl(MainWindow).Bounds, 4, 12)
        Pump()
        Using Watch As New ErrorWatch
            ' Any form with an accept button is accepted, which answers the print dialog.
            WhenShown(Function(f) f.AcceptButton IsNot Nothing, Sub(f) f.AcceptButton.PerformClick())
            CType(MainWindow.MdiChildren(0), Main).PrintToolStripButton.PerformClick()
            Dim Until As Date = Now.AddSeconds(20)
            ' Polls for up to 20 seconds, because the file may appear after the click returns.
            Do While Now < Until AndAlso Not (Directory.Exists(Printed) AndAlso Directory.GetFiles(Printed).Length > Before)
                Pump(200)
            Loop
            Assert.True(Directory.GetFiles(Printed).Length > Before)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' New, then the boxes filled as a user types them (no box left), then Save.
    ''' </summary>
    Private Sub AddEmployee(ByVal Screen As Main, ByVal SSN As String, ByVal First As String, ByVal Last As String, ByVal City As String, ByVal Notes As String)
        ' Unlike Enter, the boxes are only typed into, so Save must take the values from the
        ' controls.
        Screen.NewToolStripButton.PerformClick()
        Screen.SSNTextBox.Text = SSN
        Screen.FirstNameTextBox.Text = First
        Screen.LastNameTextBox.Text = Last
        Screen.CityTextBox.Text = City
        Screen.RateTextBox.Text = "20"
        ' 28.125 is expected back rounded to 28.13.
        Screen.OvertimeRateTextBox.Text = "28.125"
        Screen.NotesTextBox.Text = Notes
        Screen.SaveToolStripButton.PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub TwoEmployeesAreStoredAsShownAndCancelChangesNothing()
        Dim MainWindow As EzPayroll = OpenMain()
        Using Watch As New ErrorWatch
            Dim Screen As Main = CType(MainWindow.MdiChildren(0), Main)
            AddEmployee(Screen, "111-11-1111", "ann", "o'brien", "new york", "First")
            AddEmployee(Screen, "222-22-2222", "bob", "lee", "richmond", "Second")
            Dim Saved = SavedEmployees()
            Assert.Equal(2, Saved.Count)
            Dim Ann = Saved.First(Function(r) r.SSN = "111-11-1111")
            ' A lower-case last name and city are stored capitalized, as o'brien becomes O'brien
            ' and new york becomes New York.
            Assert.Equal("O'brien", Ann.LastName)
            Assert.Equal("New York", Ann.City)
            Assert.Equal("First", Ann.Notes)
            Assert.Equal(28.13D, Ann.OvertimeRate)
            ' Fields the helper never fills still get values on Save, so HireDate, AEIC and
            ' BothSpousesFilingCert are not null.
            Assert.False(Ann.IsHireDateNull Or Ann.IsAEICNull Or Ann.IsBothSpousesFilingCertNull)
            Assert.Equal(2, Screen.EmployeesDataGridView.Rows.Count)
            Assert.Equal("2 Current Employees", Screen.EmployeesDataGridView.Columns(0).HeaderText)

            ' Modify, a box changed and left, then Cancel: the record is as it was.
            Screen.EmployeesBindingSource.Position = Screen.EmployeesBindingSource.Find("SSN", "111-11-1111")
            Screen.OpenToolStripButton.PerformClick()
            Screen.CityTextBox.Text = "Boston"
            ' The change reaches the row before Cancel, so Cancel has to undo a real edit, not
            ' just a box's text.
            Screen.CityTextBox.DataBindings(0).WriteValue()
            Screen.BindingNavigatorCancel.PerformClick()
            Assert.Equal("New York", Screen.CityTextBox.Text)
            ' New, then Cancel: only the new row goes.
            Screen.NewToolStripButton.PerformClick()
            Screen.BindingNavigatorCancel.PerformClick()
            ' Cancel after New drops only the added row, and both saved employees remain.
            Assert.Equal(2, Screen.EmployeesBindingSource.Count)
            ' Modify and Save of the other employee changes only that one.
            Screen.EmployeesBindingSource.Position = Screen.EmployeesBindingSource.Find("SSN", "222-22-2222")
            Screen.OpenToolStripButton.PerformClick()
            Screen.NotesTextBox.Text = "Changed"
            Screen.SaveToolStripButton.PerformClick()
            Pump()
            Saved = SavedEmployees()
            Assert.Equal("New York", Saved.First(Function(r) r.SSN = "111-11-1111").City)
            Assert.Equal("Changed", Saved.First(Function(r) r.SSN = "222-22-2222").Notes)
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
        ' After a restart both are listed.
        MainWindow = OpenMain(False)
        Assert.Equal(2, CType(MainWindow.MdiChildren(0), Main).EmployeesDataGridView.Rows.Count)
        MainWindow.Close()
    End Sub

    <Fact>
    Public Sub NewStartsWithoutAEICAndDeleteKeepsTheGridOnTheCurrentEmployee()
        Dim MainWindow As EzPayroll = OpenMain()
        Using Watch As New ErrorWatch
            Dim Screen As Main = CType(MainWindow.MdiChildren(0), Main)
            Dim Grid As DataGridView = Screen.EmployeesDataGridView
            AddEmployee(Screen, "111-11-1111", "anna", "adams", "", "")
            Screen.OpenToolStripButton.PerformClick()
            ' AEIC is ticked on the first employee to check that New does not carry it over.
            Screen.AEICCheckBox.Checked = True
            Screen.SaveToolStripButton.PerformClick()
            Pump()
            ' New after an employee with AEIC: the box starts unticked and is stored so.
            Screen.NewToolStripButton.PerformClick()
            Assert.False(Screen.AEICCheckBox.Checked)
            Screen.BindingNavigatorCancel.PerformClick()
            AddEmployee(Screen, "222-22-2222", "bob", "brown", "", "")
            AddEmployee(Screen, "333-33-3333", "carol", "clark", "", "")
            Dim Saved = SavedEmployees()
            Assert.True(Saved.First(Function(r) r.SSN = "111-11-1111").AEIC)
            ' No other employee has AEIC set, and a null AEIC counts as unset.
            Assert.False(Saved.Any(Function(r) r.SSN <> "111-11-1111" AndAlso Not r.IsAEICNull AndAlso r.AEIC))

            ' Delete the first row: the grid's current row, the details and the next prompt agree.
            Grid.CurrentCell = Grid.Rows(0).Cells(0)
            Assert.Equal("111-11-1111", Screen.SSNTextBox.Text)
            WhenShown(Function(f) f.Text = "Please Confirm", Sub(f) CType(f, Form).DialogResult = DialogResult.Yes)
            Screen.BindingNavigatorDeleteEmployee.PerformClick()
            Pump()
            Assert.Equal(2, SavedEmployees.Count)
            ' After the delete, the grid's current row matches the binding source position and is
            ' the only selected row.
            Assert.Equal(Screen.EmployeesBindingSource.Position, Grid.CurrentRow.Index)
            Assert.Equal({Grid.CurrentRow}, Grid.SelectedRows.Cast(Of DataGridViewRow))
            ' A click on each remaining row shows that employee.
            For Each Row As DataGridViewRow In Grid.Rows
                Grid.CurrentCell = Row.Cells(0)
                ' Each row's first cell holds the formatted name of the employee it selects.
                Assert.Equal(Row.Cells(0).Value, Screen.EmployeesBindingSource.Current("FormattedName"))
            Next
            Assert.Empty(Watch.Reports)
        End Using
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' A start with saved employees fills the list without an error report.
    ''' </summary>
    <Fact>
    Public Sub OpensWithSavedEmployees()
        UseFreshDatabase()
        Dim Saved As New LordeTraDataSet.EmployeesDataTable
        ' The row is added before its values are set, and Update stores it with the values it has
        ' when called.
        Saved.AddEmployeesRow(Saved.NewEmployeesRow)
        With Saved(0)
            .SSN = "111-11-1111" : .FirstName = "Ann" : .MI = "" : .LastName = "Lee" : .FormattedName = "Ann  Lee" : .Status = "Active"
        End With
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            ta.Update(Saved)
        End Using
        Using Watch As New ErrorWatch
            Dim MainWindow As EzPayroll = OpenMain(False)
            ' The saved row must be loaded on opening, as the header's count shows.
            Assert.Equal("1 Current Employee", CType(MainWindow.MdiChildren(0), Main).EmployeesDataGridView.Columns(0).HeaderText)
            MainWindow.Close()
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

End Class
