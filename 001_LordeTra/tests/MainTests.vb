Public Class MainTests

    ''' <summary>
    ''' Types into a bound control and hands the value on to the row, as leaving the field does.
    ''' </summary>
    Private Sub Enter(ByVal Box As Control, ByVal Text As String)
        Box.Text = Text
        For Each b As Binding In Box.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Function OpenMain(Optional ByVal FreshDatabase As Boolean = True) As EzPayroll
        If FreshDatabase Then UseFreshDatabase()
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
            Assert.False(MainWindow.ToolStrip.Enabled)
            Enter(Screen.SSNTextBox, "123-45-6789")
            Enter(Screen.FirstNameTextBox, "john")
            Enter(Screen.MITextBox, "Q")
            Enter(Screen.LastNameTextBox, "public")
            ' The rates show as currency once entered, as leaving the field does.
            Screen.EmployeesBindingSource.Current("Rate") = 12.5
            Screen.EmployeesBindingSource.Current("OvertimeRate") = 18.75
            Screen.RateTextBox.DataBindings(0).ReadValue()
            Screen.OvertimeRateTextBox.DataBindings(0).ReadValue()
            Screen.SaveToolStripButton.PerformClick()
            Pump()
            Dim Saved = SavedEmployees()
            Assert.Equal(1, Saved.Count)
            Assert.Equal("123-45-6789", Saved(0).SSN)
            Assert.Equal(12.5D, Saved(0).Rate)
            Assert.Equal("Active", Saved(0).Status)
            Assert.Equal("Daily", Saved(0).PayPeriod)
            Assert.True(MainWindow.ToolStrip.Enabled)
            Assert.Equal("1 Current Employee", Screen.EmployeesDataGridView.Columns(0).HeaderText)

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
            Assert.Equal(Screen.SSNTextBox.Name, Screen.ToolTip1.Tag)
            Enter(Screen.SSNTextBox, "123-45-6789")
            Screen.SaveToolStripButton.PerformClick()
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
        Dim Before As Integer = If(Directory.Exists(Printed), Directory.GetFiles(Printed).Length, 0)
        Dim MainWindow As EzPayroll = OpenMain()
        Using Watch As New ErrorWatch
            WhenShown(Function(f) f.AcceptButton IsNot Nothing, Sub(f) f.AcceptButton.PerformClick())
            CType(MainWindow.MdiChildren(0), Main).PrintToolStripButton.PerformClick()
            Dim Until As Date = Now.AddSeconds(20)
            Do While Now < Until AndAlso Not (Directory.Exists(Printed) AndAlso Directory.GetFiles(Printed).Length > Before)
                Pump(200)
            Loop
            Assert.True(Directory.GetFiles(Printed).Length > Before)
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
        Saved.AddEmployeesRow(Saved.NewEmployeesRow)
        With Saved(0)
            .SSN = "111-11-1111" : .FirstName = "Ann" : .MI = "" : .LastName = "Lee" : .FormattedName = "Ann  Lee" : .Status = "Active"
        End With
        Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
            ta.Update(Saved)
        End Using
        Using Watch As New ErrorWatch
            Dim MainWindow As EzPayroll = OpenMain(False)
            Assert.Equal("1 Current Employee", CType(MainWindow.MdiChildren(0), Main).EmployeesDataGridView.Columns(0).HeaderText)
            MainWindow.Close()
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

End Class
