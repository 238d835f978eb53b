''' <summary>
''' Shows and edits the employee in bs.Current. In new mode it adds that row itself. It never ends
''' the edit nor saves: on OK the caller does, and on Cancel the caller drops the changes.
''' </summary>
Public Class EmployeeDetail
    Private IsNew As Boolean
    Private EmpBindingSource As BindingSource
    Private EmpTableAdapter As LordeTraDataSetTableAdapters.EmployeesTableAdapter
    Private EmpRow As DataRowView

    Public Sub New(ByVal IsNew As Boolean, ByVal bs As BindingSource, ByVal ta As LordeTraDataSetTableAdapters.EmployeesTableAdapter)
        ' This call is required by the designer.
        InitializeComponent()
        Me.IsNew = IsNew
        EmpBindingSource = bs
        EmpTableAdapter = ta
        If IsNew Then
            ' Main's defaults: Active, Daily, Single and Hourly, born 15 years before today. The
            ' payroll figures start at zero so the paychecks screen can read them.
            EmpRow = CType(bs.AddNew(), DataRowView)
            ' The caller ends the edit of bs.Current, so the added row must be current; Mono's
            ' BindingSource leaves the position where it was once the list holds rows.
            bs.Position = bs.IndexOf(EmpRow)
            EmpRow("Status") = "Active"
            EmpRow("PayPeriod") = "Daily"
            EmpRow("FilingStatus") = "Single"
            EmpRow("PayType") = "Hourly"
            EmpRow("DOB") = DateAdd(DateInterval.Year, -15, Now).ToShortDateString
            EmpRow("HireDate") = Now.ToShortDateString
            For Each Column As String In New String() {"Allowances", "AdditionalAllowances", "StateExemptions", "Rate", "OvertimeRate"}
                EmpRow(Column) = 0
            Next
            For Each Column As String In New String() {"HeadOfHousehold", "AEIC", "BothSpousesFilingCert", "D1Visible", "D2Visible", "D3Visible", "D4Visible", "P1Visible", "P2Visible", "P3Visible", "P4Visible"}
                EmpRow(Column) = False
            Next
        Else
            EmpRow = CType(bs.Current, DataRowView)
        End If
    End Sub

    Private Sub EmployeeDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If IsNew Then Me.Text = "New Employee" Else Me.Text = ColumnText(EmpRow("FormattedName"))
            SSNTextBox.Text = ColumnText(EmpRow("SSN"))
            FirstNameTextBox.Text = ColumnText(EmpRow("FirstName"))
            MITextBox.Text = ColumnText(EmpRow("MI"))
            LastNameTextBox.Text = ColumnText(EmpRow("LastName"))
            AddressTextBox.Text = ColumnText(EmpRow("Address"))
            CityTextBox.Text = ColumnText(EmpRow("City"))
            StateTextBox.Text = ColumnText(EmpRow("State"))
            ZipTextBox.Text = ColumnText(EmpRow("Zip"))
            HomePhoneTextBox.Text = ColumnText(EmpRow("HomePhone"))
            CellPhoneTextBox.Text = ColumnText(EmpRow("CellPhone"))
            TitleTextBox.Text = ColumnText(EmpRow("Title"))
            NotesTextBox.Text = ColumnText(EmpRow("Notes"))
            ' The dates are kept as text; one that does not read as a date leaves the picker at today.
            If IsDate(EmpRow("DOB")) Then DOBDateTimePicker.Value = CDate(EmpRow("DOB"))
            If IsDate(EmpRow("HireDate")) Then DateTimePickerStart.Value = CDate(EmpRow("HireDate"))
            If IsDate(EmpRow("TerminationDate")) Then DateTimePickerEnd.Value = CDate(EmpRow("TerminationDate"))
            cboStatus.SelectedItem = ColumnText(EmpRow("Status"))
            If cboStatus.SelectedIndex = -1 Then cboStatus.SelectedIndex = 0
            ActiveControl = SSNTextBox
        Catch ex As Exception
            ReportError("EmployeeDetail Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The rules of Main's ValidateUserInput for the fields shown here. The SSN must not belong
    ''' to any other employee in the database, whatever the status.
    ''' </summary>
    Private Function ValidateUserInput() As Boolean
        Dim Valid As Boolean = True
        Try
            ' check entries
            ToolTip1.ToolTipTitle = "Please Check Your Input"
            If Not IsNumeric(Mid(SSNTextBox.Text, 1, 3)) Or _
                Not IsNumeric(Mid(SSNTextBox.Text, 5, 2)) Or _
                Not IsNumeric(Mid(SSNTextBox.Text, 8, 4)) Or _
                Len(SSNTextBox.Text) < 11 Or SSNTextBox.Text = "___-__-__" Then

                ToolTip1.Tag = SSNTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("SSN is not Valid", SSNTextBox)
                Valid = False
                Return Valid
            End If

            ' We need to check for duplicate employee
            Dim AllEmployees As New LordeTraDataSet.EmployeesDataTable
            EmpTableAdapter.Fill(AllEmployees)
            For Each Other As LordeTraDataSet.EmployeesRow In AllEmployees
                If Not Other.IsNull("SSN") AndAlso Other.SSN = SSNTextBox.Text AndAlso Other.RecID <> CInt(EmpRow("RecID")) Then
                    ' already in the table 
                    ToolTip1.Tag = SSNTextBox.Name
                    ToolTip1.Show("This SSN belongs to an existing employee", SSNTextBox)
                    Valid = False
                    Return Valid
                End If
            Next

            If LastNameTextBox.TextLength = 0 Then
                ToolTip1.Tag = LastNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Last Name is Required", LastNameTextBox)
                Valid = False
                Return Valid
            End If

            If FirstNameTextBox.TextLength = 0 Then
                ToolTip1.Tag = FirstNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's First Name is Required", FirstNameTextBox)
                Valid = False
                Return Valid
            End If

            ' The end date is checked only while its picker is shown, which happens when the
            ' employment has ended.
            If EmploymentEnded() And DateTimePickerEnd.Value < DateTimePickerStart.Value Then
                ToolTip1.Tag = DateTimePickerEnd.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employment end date must be After employment start date", DateTimePickerEnd)
                Valid = False
                Return Valid
            End If

            Return Valid

        Catch x As Exception
            ReportError("EmployeeDetail ValidateInput line: " & Erl() & " ", x)
        End Try
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Proper case as leaving each field gives it, also for a field OK was reached from.
            For Each Box As TextBox In New TextBox() {FirstNameTextBox, MITextBox, LastNameTextBox, CityTextBox, StateTextBox}
                Box.Text = StrConv(Box.Text, VbStrConv.ProperCase)
            Next
            If ValidateUserInput() = False Then Exit Sub
            Dim first As String = FirstNameTextBox.Text
            Dim last As String = LastNameTextBox.Text
            Dim MI As String = MITextBox.Text
            EmpRow("SSN") = SSNTextBox.Text
            EmpRow("FirstName") = first
            EmpRow("MI") = MI
            EmpRow("LastName") = last
            ' "John", "Q", "Public" gives "John Q Public", and a blank MI "John  Public", as Main.
            EmpRow("FormattedName") = first & IIf(MI = "", " ", " " & MI) & " " & last
            EmpRow("Address") = AddressTextBox.Text
            EmpRow("City") = CityTextBox.Text
            EmpRow("State") = StateTextBox.Text
            EmpRow("Zip") = ZipTextBox.Text
            EmpRow("HomePhone") = HomePhoneTextBox.Text
            EmpRow("CellPhone") = CellPhoneTextBox.Text
            EmpRow("DOB") = DOBDateTimePicker.Value.ToShortDateString
            EmpRow("HireDate") = DateTimePickerStart.Value.ToShortDateString
            If EmploymentEnded() Then
                EmpRow("TerminationDate") = DateTimePickerEnd.Value.ToShortDateString
            Else : EmpRow("TerminationDate") = DBNull.Value
            End If
            EmpRow("Status") = cboStatus.Text
            EmpRow("Title") = TitleTextBox.Text
            EmpRow("Notes") = NotesTextBox.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ReportError("EmployeeDetail OK line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub FirstNameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.Validated, MITextBox.Validated, LastNameTextBox.Validated, CityTextBox.Validated, StateTextBox.Validated
        ' Names, city and state are stored in proper case, so "van dyke" becomes "Van Dyke".
        sender.text = StrConv(sender.Text, VbStrConv.ProperCase)
    End Sub

    ''' <summary>
    ''' The termination date applies once employment has ended: not to Active employees nor to
    ''' applicants.
    ''' </summary>
    Private Function EmploymentEnded() As Boolean
        Return cboStatus.Text <> "Active" And cboStatus.Text <> "Applicant"
    End Function

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        DateTimePickerEnd.Visible = EmploymentEnded()
        TerminationDateLabel.Visible = EmploymentEnded()
    End Sub

    Private Sub ErrorTextBoxMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SSNTextBox.MouseMove, LastNameTextBox.MouseMove, FirstNameTextBox.MouseMove, DateTimePickerEnd.MouseMove
        ' ToolTip1.Tag names the control the current warning points at.
        If ToolTip1.Active = True And ToolTip1.Tag = sender.name Then
            ToolTip1.Hide(sender)
        End If
    End Sub
End Class
